Public Class frmSacolaItens

    Dim tbItens As New DataTable

    Private Sub frmSacolaItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbItens = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "sacola_cabec", "codigo", "codigo", frmSacolaCliente.tbSacolas.Rows(wn_linhadev(frmSacolaCliente.GridView1)).Item("codigo"))
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbItens = ws.carrega_cadastro_padrao_int(wn_wregcliente, "sacola_cabec", "codigo", "codigo", frmSacolaCliente.tbSacolas.Rows(wn_linhadev(frmSacolaCliente.GridView1)).Item("codigo"))
            End If
            fechar_aguardando()
            If tbItens.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbItens
            GridView1.PopulateColumns()
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
