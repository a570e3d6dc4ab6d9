Public Class frmFuncConsultaValeMercadoria

    Dim tbDados As New DataTable

    Private Sub frmFuncConsultaValeMercadoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Vales Mercadoria - " & stFuncionario.nome
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            tbDados = consulta_query_int("select venda_cabec.dtvenda,venda_cabec.pedido,venda_cabec.vlliquido from venda_cabec where venda_cabec.cod_funcionario=@pvalor order by venda_cabec.dtvenda desc", stFuncionario.codigo)
            fechar_aguardando()
            ' A table with no columns means the query did not run; columns with no rows is a valid
            ' empty list and still returns True.
            If tbDados.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbDados
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, Me.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
