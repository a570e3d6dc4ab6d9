' Lets the user switch the active flag of the payment method selected in frmVendaPagto's grid. On
' load, carregar_dataset fetches the active stores for wn_wregcliente, and the form is disposed if
' that fails; otherwise the row's description, flag and code are copied in. Confirming an
' unchanged choice just closes; a change goes through gravar_u, which sends the code, new flag and
' store codes to the server and, on success, writes the flag back into
' frmVendaPagto.tbvenda_pagto.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class frmVendaPagtoStatus
    ''' <summary>
    ''' Flag as loaded, compared on confirm to skip the server call when nothing changed.
    ''' </summary>
    Dim wl_ativo As Boolean
    Dim wn_codigo As Integer
    Dim tbloja As New DataTable
    Private Sub frmVendaPagtoStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() Then
            ' Reads the row picked through wn_linhadev on frmVendaPagto.GridView1; gravar_u writes
            ' back to that same lookup, so the grid's selection must not move while this form is
            ' open.
            With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
                LabelControl1.Text = !descricao
                RadioGroup1.EditValue = !ativo
                wl_ativo = !ativo
                wn_codigo = !codigo
            End With
        Else
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_dataset() As Boolean
        tbloja.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal; any other value goes through the SOAP client
            ' from criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim ws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbloja = ws.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If
            fechar_aguardando()

            ' An empty store list counts as failure, so the load handler disposes the form.
            If tb_Vazia(tbloja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Me.LojaBindingSource.DataSource = tbloja

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If RadioGroup1.EditValue = wl_ativo Then
            Me.Dispose()
        Else
            '  update remoto
            If gravar_u() Then
                Me.Dispose()
            End If
        End If
    End Sub

    Public Function gravar_u() As Boolean

        If Not confirma("Salvar", "Pode alterar STATUS da forma de pagamento ?") Then
            Return False
        End If

        ' Only codigo is copied, one row per loaded store, so three stores give three rows.
        Dim tbltemp As New DataTable("lojas")
        tbltemp.Columns.Add("codigo", GetType(Integer))
        Dim i As Integer
        For i = 0 To (tbloja.Rows.Count - 1)
            tbltemp.Rows.Add()
            tbltemp.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next
        tbltemp.AcceptChanges()

        Dim asw As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmVendaPagtoStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, tbltemp)
            Catch ex As Exception
                asw = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                ' chama web retaguarda
                Dim ws = New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmVendaPagtoStatus_U(wn_wregcliente, wn_codigo, RadioGroup1.EditValue, tbltemp)
            Catch ex As Exception
                asw = False
            Finally
                fechar_aguardando()
            End Try

        End If


        ' asw is false only when the call threw; a refusal by the server comes back in tb instead.
        If Not asw Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first result row carries vf for success and mensagem, shown when vf is false.
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If

        ' AcceptChanges keeps the edited flag from appearing as a pending change in tbvenda_pagto.
        wl_confirma = True
        With frmVendaPagto.tbvenda_pagto.Rows(wn_linhadev(frmVendaPagto.GridView1))
            .Item("ativo") = RadioGroup1.EditValue
        End With
        frmVendaPagto.tbvenda_pagto.AcceptChanges()

        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
