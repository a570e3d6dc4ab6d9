Partial Class dsPedidoPlugg
End Class
