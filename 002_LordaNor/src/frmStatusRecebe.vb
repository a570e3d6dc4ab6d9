''' <summary>
''' Shows the receipts recorded against the purchase order in stPedido, with store, date, invoice
''' number and quantity received, ordered by date. The title is built from stPedido and stFornecedor
''' before loading, so the caller must fill both. Print hands the grid to
''' ImpressaoDev.botao_imprimir with the window title as heading. A failed load disposes the form.
''' </summary>
Public Class frmStatusRecebe

    Dim tbDados As New DataTable

    Private Sub frmStatusRecebe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Recebimentos do Pedido " & stPedido.codigopedido & " - " & stFornecedor.fantasia
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' The left join keeps a receipt whose store code has no match in loja and leaves its
            ' fantasia null.
            tbDados = consulta_query_int("select loja.fantasia,pedcompra_recebecabec.data,pedcompra_recebecabec.numeronf,pedcompra_recebecabec.qtdrecebida from pedcompra_recebecabec left join loja on pedcompra_recebecabec.cod_loja=loja.codigo where pedcompra_recebecabec.cod_pedcompra=@pvalor order by pedcompra_recebecabec.data", stPedido.codigo)
            fechar_aguardando()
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
