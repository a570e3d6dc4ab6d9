' Lists the cost centers other than the one on the note selected in frmNotas and lets the user
' tick those the entry should be cloned to. Load builds tbCC from frmNotas.tbCentroCusto, and the
' mark and unmark links set every row's tick at once. Save requires at least one ticked row and a
' confirmation. It then sends the ticked codes to the service frmNotasClonarLancamento and reads
' the vf and mensagem fields of the first returned row.
Imports System.Data.SqlClient
Imports System.EventArgs
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Public Class frmNotasClonar
    ''' <summary>
    ''' Grid source with the columns ok, codigo and descricao. Its rows are rebuilt on every load.
    ''' </summary>
    Private tbCC As New DataTable
    Private Sub frmNotasClonar_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Columns are added only when absent, so loading the same instance again does not add them
        ' twice.
        If tbCC.Columns.Count = 0 Then
            tbCC.Columns.Add("ok", GetType(Boolean))
            tbCC.Columns.Add("codigo", GetType(Integer))
            tbCC.Columns.Add("descricao", GetType(String))
        End If

        tbCC.Rows.Clear()
        Dim wx, wn_cod As Integer
        ' Cost center of the row selected in frmNotas's grid, found through wn_linhadev. That
        ' center is left out of the list.
        wn_cod = CInt(frmNotas.tbCPNota.Rows(wn_linhadev(frmNotas.GridView1))("cod_ccusto"))

        For wx = 0 To frmNotas.tbCentroCusto.Rows.Count - 1
            With frmNotas.tbCentroCusto.Rows(wx)

                ' For example, if the note is in center 5 and tbCentroCusto holds 3, 5 and 7, tbCC
                ' gets rows 3 and 7, both ticked.
                If .Item("codigo") <> wn_cod Then
                    tbCC.Rows.Add()
                    tbCC.Rows(tbCC.Rows.Count - 1)("ok") = True
                    tbCC.Rows(tbCC.Rows.Count - 1)("codigo") = .Item("codigo")
                    tbCC.Rows(tbCC.Rows.Count - 1)("descricao") = .Item("descricao")
                End If

            End With
        Next

        CpccustoBindingSource.DataSource = tbCC
    End Sub

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        Dim wn_cont As Integer = 0
        Dim wl_selecao As Boolean = False
        Dim tbEnvio As DataTable

        ' verificar se existe ccusto com marcado
        For wn_cont = 0 To tbCC.Rows.Count - 1
            With tbCC.Rows(wn_cont)
                ' Stops at the first ticked row, since only the existence of one matters here.
                If .Item("ok") = True Then
                    wl_selecao = True
                    Exit For
                End If
            End With

        Next

        If wl_selecao = False Then
            mensagem("Atenção!", "Marque pelo menos um centro de custo.")
            Exit Sub
        End If

        If confirma("Clonar", "Deseja clonar o lançamento para outros centros de custo ?") = False Then Exit Sub

        ' Only the codes are sent, as a one-column table named "envio".
        tbEnvio = New DataTable("envio")
        tbEnvio.Columns.Add("codigo", GetType(Integer))
        ' fazer a leitura dos centros de custo selecionados
        For wn_cont = 0 To tbCC.Rows.Count - 1
            With tbCC.Rows(wn_cont)
                If .Item("ok") = True Then
                    tbEnvio.Rows.Add()
                    tbEnvio.Rows(tbEnvio.Rows.Count - 1)("codigo") = .Item("codigo")
                End If

            End With
        Next

        ' Stays True unless the service call throws, whichever branch runs.
        Dim wl_erro As Boolean = True
        Dim tbTF As New DataTable

        ' Access type "D" calls WebServiceLocal directly. Any other value goes through the SOAP
        ' client returned by criar_obj_web(0), with the same arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbTF = WebServiceLocal.frmNotasClonarLancamento(wn_wregcliente, CInt(stPagarNota.codnota), tbEnvio)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim Curl As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Curl = criar_obj_web(0)
                tbTF = Curl.frmNotasClonarLancamento(wn_wregcliente, CInt(stPagarNota.codnota), tbEnvio)
            Catch ex As Exception
                wl_erro = False
            Finally
                fechar_aguardando()
            End Try
        End If


        If wl_erro = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' When vf is False, the server message is shown and the form stays open. Otherwise the
        ' form is disposed after the success message.
        If tbTF.Rows(0)("vf") = False Then
            erro_comum(tbTF.Rows(0)("mensagem"))
        Else
            mensagem("Atenção!", "Lançamento clonado com sucesso.")
            Me.Dispose()
        End If


    End Sub

    Private Sub navMarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navMarcar.LinkClicked
        marca_desmarca(True)
    End Sub

    Private Sub navDesmarcar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDesmarcar.LinkClicked
        marca_desmarca(False)
    End Sub


    ''' <summary>
    ''' Sets every row to the given tick and returns True in all cases.
    ''' </summary>
    Function marca_desmarca(wl_marcacao As Boolean) As Boolean
        Dim wn_cont As Integer

        For wn_cont = 0 To tbCC.Rows.Count - 1
            With tbCC.Rows(wn_cont)
                .Item("ok") = wl_marcacao
            End With
        Next
        ' Commits the tick changes, so the rows are no longer flagged as modified.
        tbCC.AcceptChanges()

        Return True

    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


End Class
