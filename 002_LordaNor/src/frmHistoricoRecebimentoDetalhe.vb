''' <summary>
''' Lists the items of receipt stRecebimento.chave_recebecabec with model, colour and size, sorted
''' by model description, colour and size order. The title and store label come from stRecebimento,
''' and the quantity-correction link is visible only when stRecebimento.botoes_correcao is True.
''' That link clears wl_confirma and opens frmAlteraQuantidadeRecebidaPedcompra. If wl_confirma
''' comes back True, the grid is redrawn from the public tbPedcompra_recebeitensvisualizar without
''' querying again.
''' </summary>
Public Class frmHistoricoRecebimentoDetalhe

    Public tbPedcompra_recebeitensvisualizar As New DataTable

    Private Sub frmHistoricoRecebimentoDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Itens Recebidos - Pedido " & stRecebimento.pedido & " - Nota " & stRecebimento.nota
        LabelControl4.Text = stRecebimento.loja_fantasiaestoque
        navAlterarQtde.Visible = stRecebimento.botoes_correcao
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' All joins are inner, so an item whose product, model colour, model or size row is
            ' missing does not appear.
            tbPedcompra_recebeitensvisualizar = consulta_query_int("select pedcompra_recebeitens.codigo,pedcompra_recebeitens.cod_produto,pedcompra_recebeitens.recebido,pedcompra_recebecabec.cod_loja,pedcompra_recebecabec.cod_lojaestoque,modelo.codigo as codigo_modelo,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where pedcompra_recebeitens.cod_recebecabec=@pvalor order by modelo.descricao,modelo_cor.cor_aux,tamanho.ordem", stRecebimento.chave_recebecabec)
            fechar_aguardando()
            If tbPedcompra_recebeitensvisualizar.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbPedcompra_recebeitensvisualizar
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAlterarQtde_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarQtde.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' Cleared first, so a True left by another dialog is not taken as a change.
        wl_confirma = False
        frmAlteraQuantidadeRecebidaPedcompra.ShowDialog()
        ' RefreshDataSource redraws from the table in memory, so a new quantity shows only if it
        ' was written into tbPedcompra_recebeitensvisualizar.
        If wl_confirma Then GridControl1.RefreshDataSource()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, Me.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
