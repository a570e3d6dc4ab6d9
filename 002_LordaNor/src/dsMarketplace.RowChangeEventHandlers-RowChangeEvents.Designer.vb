Option Strict Off
Option Explicit On

Partial Public Class dsMarketplace
    Inherits Global.System.Data.DataSet

    Public Delegate Sub atrelamento_produtosRowChangeEventHandler(ByVal sender As Object, ByVal e As atrelamento_produtosRowChangeEvent)

    Public Delegate Sub atualizar_estoqueRowChangeEventHandler(ByVal sender As Object, ByVal e As atualizar_estoqueRowChangeEvent)

    Public Delegate Sub atualizar_precosRowChangeEventHandler(ByVal sender As Object, ByVal e As atualizar_precosRowChangeEvent)

    Public Delegate Sub comparacao_precosRowChangeEventHandler(ByVal sender As Object, ByVal e As comparacao_precosRowChangeEvent)

    Public Delegate Sub conferencia_itensRowChangeEventHandler(ByVal sender As Object, ByVal e As conferencia_itensRowChangeEvent)

    Public Delegate Sub danfe_etiquetaRowChangeEventHandler(ByVal sender As Object, ByVal e As danfe_etiquetaRowChangeEvent)

    Public Delegate Sub escolher_cortamanhoRowChangeEventHandler(ByVal sender As Object, ByVal e As escolher_cortamanhoRowChangeEvent)

    Public Delegate Sub fila_enviadoRowChangeEventHandler(ByVal sender As Object, ByVal e As fila_enviadoRowChangeEvent)

    Public Delegate Sub fila_produtoRowChangeEventHandler(ByVal sender As Object, ByVal e As fila_produtoRowChangeEvent)

    Public Delegate Sub generoRowChangeEventHandler(ByVal sender As Object, ByVal e As generoRowChangeEvent)

    Public Delegate Sub grupoRowChangeEventHandler(ByVal sender As Object, ByVal e As grupoRowChangeEvent)

    Public Delegate Sub lista_pedidosRowChangeEventHandler(ByVal sender As Object, ByVal e As lista_pedidosRowChangeEvent)

    Public Delegate Sub loja_estoque_filhoRowChangeEventHandler(ByVal sender As Object, ByVal e As loja_estoque_filhoRowChangeEvent)

    Public Delegate Sub loja_estoque_paiRowChangeEventHandler(ByVal sender As Object, ByVal e As loja_estoque_paiRowChangeEvent)

    Public Delegate Sub modelo_completoRowChangeEventHandler(ByVal sender As Object, ByVal e As modelo_completoRowChangeEvent)

    Public Delegate Sub mp_atrib01RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib01RowChangeEvent)

    Public Delegate Sub mp_atrib02RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib02RowChangeEvent)

    Public Delegate Sub mp_atrib03RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib03RowChangeEvent)

    Public Delegate Sub mp_atrib04RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib04RowChangeEvent)

    Public Delegate Sub mp_atrib05RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib05RowChangeEvent)

    Public Delegate Sub mp_atrib06RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib06RowChangeEvent)

    Public Delegate Sub mp_atrib07RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib07RowChangeEvent)

    Public Delegate Sub mp_atrib08RowChangeEventHandler(ByVal sender As Object, ByVal e As mp_atrib08RowChangeEvent)

    Public Delegate Sub mp_canalRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_canalRowChangeEvent)

    Public Delegate Sub mp_contacanalRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_contacanalRowChangeEvent)

    Public Delegate Sub mp_contafullRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_contafullRowChangeEvent)

    Public Delegate Sub mp_devolucaoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_devolucaoRowChangeEvent)

    Public Delegate Sub mp_estiloRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_estiloRowChangeEvent)

    Public Delegate Sub mp_fechamentoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_fechamentoRowChangeEvent)

    Public Delegate Sub mp_materialRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_materialRowChangeEvent)

    Public Delegate Sub mp_materialextRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_materialextRowChangeEvent)

    Public Delegate Sub mp_modeloRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_modeloRowChangeEvent)

    Public Delegate Sub mp_modelo_corRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_modelo_corRowChangeEvent)

    Public Delegate Sub mp_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_pedidoRowChangeEvent)

    Public Delegate Sub mp_pedidoitemRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_pedidoitemRowChangeEvent)

    Public Delegate Sub mp_statuspedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_statuspedidoRowChangeEvent)

    Public Delegate Sub mp_statuspedidohistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As mp_statuspedidohistoricoRowChangeEvent)

    Public Delegate Sub preco_por_canalRowChangeEventHandler(ByVal sender As Object, ByVal e As preco_por_canalRowChangeEvent)

    Public Delegate Sub produtos_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As produtos_pedidoRowChangeEvent)

    Public Delegate Sub produtos_pedido_fotosRowChangeEventHandler(ByVal sender As Object, ByVal e As produtos_pedido_fotosRowChangeEvent)

    Public Delegate Sub qtd_itens_pedidoRowChangeEventHandler(ByVal sender As Object, ByVal e As qtd_itens_pedidoRowChangeEvent)

    Public Delegate Sub vendas_markeplaceRowChangeEventHandler(ByVal sender As Object, ByVal e As vendas_markeplaceRowChangeEvent)

    Public Delegate Sub ver_precoRowChangeEventHandler(ByVal sender As Object, ByVal e As ver_precoRowChangeEvent)

    Public Class atrelamento_produtosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As atrelamento_produtosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As atrelamento_produtosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As atrelamento_produtosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class comparacao_precosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As comparacao_precosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As comparacao_precosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As comparacao_precosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class conferencia_itensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As conferencia_itensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As conferencia_itensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As conferencia_itensRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class danfe_etiquetaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As danfe_etiquetaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As danfe_etiquetaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As danfe_etiquetaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class mp_contacanalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mp_contacanalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mp_contacanalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mp_contacanalRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class mp_contafullRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As mp_contafullRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As mp_contafullRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As mp_contafullRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class preco_por_canalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As preco_por_canalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As preco_por_canalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As preco_por_canalRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class produtos_pedido_fotosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As produtos_pedido_fotosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As produtos_pedido_fotosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As produtos_pedido_fotosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class qtd_itens_pedidoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qtd_itens_pedidoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qtd_itens_pedidoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qtd_itens_pedidoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ver_precoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ver_precoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ver_precoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ver_precoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
