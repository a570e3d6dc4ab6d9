' Lets the user pick a current account from the payables form's account table and set it as the
' planned account for every title selected in that form's grid, or clear it. The chosen account
' code and the selected title codes go to the server. Depending on the access type, the call uses
' either a local service object or a SOAP client. Only when the server reports success are the
' matching rows of the payables form's title table updated locally. Each action closes this form
' only after a successful change.
Imports System.Windows.Forms
Public Class frmCP_ContaPrevistaSelecionar
    Private Sub frmCP_ContaPrevistaSelecionar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CpcontacorrenteBindingSource.DataSource = frmTitulo_Pagar.tbContaCorrente
    End Sub

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If trocar_conta_titulo_marcados(1) Then
            Me.Dispose()
        End If
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        If trocar_conta_titulo_marcados(1) Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navNaoDefinido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNaoDefinido.LinkClicked
        If trocar_conta_titulo_marcados(2) Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' wn_tipo 1 uses the account on the current grid row and fails if no valid row is selected;
    ''' any other value clears the account by sending code 0. Returns True only after the server
    ''' accepted the change and the local rows were updated.
    ''' </summary>
    Function trocar_conta_titulo_marcados(wn_tipo As Integer) As Boolean
        Dim wn_cod_cc As Integer
        If wn_tipo = 1 Then
            If linha_valida(GridView1) = False Then
                Return False
            End If
            wn_cod_cc = frmTitulo_Pagar.tbContaCorrente.Rows(wn_linhadev(GridView1))("codigo")
        Else
            wn_cod_cc = 0
        End If
        Dim tb_envio As New DataTable("envio")
        tb_envio.Columns.Add("codigo", GetType(Integer))
        Dim wn_pos As Integer
        Dim wn_qtde As Integer = 0
        Dim wc_alterou As Boolean
        Dim tabela As DataTable
        Dim wn_p2 As Integer
        ' View row positions are turned into data source indexes, so a sorted or filtered payables
        ' grid still maps to the right title rows.
        For wn_pos = 0 To frmTitulo_Pagar.GridView1.RowCount - 1
            If frmTitulo_Pagar.GridView1.IsRowSelected(wn_pos) = True Then
                Dim dr = frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(wn_pos))
                tb_envio.Rows.Add()
                tb_envio.Rows(tb_envio.Rows.Count - 1)("codigo") = dr("codigo")
                wn_qtde += 1
            End If
        Next
        ' Confirmation is asked only when more than one title is marked; a single title changes
        ' without asking.
        If wn_qtde > 1 Then
            If confirma("Alterar Local", "Confirma alteração de conta prevista para " & wn_qtde & " títulos ?") = False Then Return False
        End If


        wc_alterou = True

        tabela = New DataTable()

        ' Either call path sets wc_alterou to False on any exception.
        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tabela = WebServiceLocal.frmCP_TituloAlterarCCPrevistaMarcados(wn_wregcliente, wn_cod_cc, tb_envio)
            Catch ex As Exception
                wc_alterou = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tabela = ws.frmCP_TituloAlterarCCPrevistaMarcados(wn_wregcliente, wn_cod_cc, tb_envio)

            Catch ex As Exception
                wc_alterou = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wc_alterou = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first result row carries the success flag vf and the message shown when it is False.
        If tabela.Rows(0)("vf") = False Then
            erro_comum(tabela.Rows(0)("mensagem"))
            Return False
        End If

        ' Each title row is compared with each sent code; code 0 becomes DBNull, so the title has
        ' no planned account.
        For wn_pos = 0 To frmTitulo_Pagar.tbTitulo.Rows.Count - 1
            Dim dr = frmTitulo_Pagar.tbTitulo.Rows(wn_pos)

            For wn_p2 = 0 To tb_envio.Rows.Count - 1
                If dr("codigo") = tb_envio.Rows(wn_p2)("codigo") Then
                    If wn_cod_cc = 0 Then
                        dr("cod_cc") = DBNull.Value
                    Else
                        dr("cod_cc") = wn_cod_cc
                    End If
                End If
            Next
        Next
        ' Accepting the changes keeps these edits from showing as pending modifications of the
        ' table.
        frmTitulo_Pagar.tbTitulo.AcceptChanges()
        Return True
    End Function


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
