''' <summary>
''' Pedido de Compra: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptPedidoCompra

End Class
