Public Class frmEstoqueFull

    Dim tbDados As New DataTable

    Private Sub frmEstoqueFull_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Estoque Fulfillment - " & stModelo.descr_modelo
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' Inner joins drop products with no matching colour or size. Rows are sorted by colour
            ' and then by tamanho.ordem, so sizes follow their defined order rather than their
            ' descricao.
            tbDados = consulta_query_int("select modelo_cor.cor_aux,tamanho.descricao as tamanho,produto.estoquemp from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo_cor.cod_modelo=@pvalor order by modelo_cor.cor_aux,tamanho.ordem", stModelo.cod_modelo)
            fechar_aguardando()
            ' A result with columns but no rows is accepted and shows an empty grid.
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
