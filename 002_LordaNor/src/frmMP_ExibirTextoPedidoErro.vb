''' <summary>
''' Copies stMarketPlace.wc_errointegracaopedido into txtErro once on load, so set that value before
''' showing the form.
''' </summary>
Public Class frmMP_ExibirTextoPedidoErro

    Private Sub frmMP_ExibirTextoPedidoErro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtErro.Text = stMarketPlace.wc_errointegracaopedido
    End Sub
End Class
