''' <summary>
''' Records a one-letter choice in the shared field stNFE.notamarketplaceVE: "V" from cmdVenda, "E"
''' from cmdEntrada, or an empty string on cancel. Each button then disposes the form, so the stored
''' value outlives it.
''' </summary>
Public Class frmMP_DanfeTipo
    Private Sub cmdVenda_Click(sender As Object, e As EventArgs) Handles cmdVenda.Click
        stNFE.notamarketplaceVE = "V"
        Me.Dispose()
    End Sub

    Private Sub cmdEntrada_Click(sender As Object, e As EventArgs) Handles cmdEntrada.Click
        stNFE.notamarketplaceVE = "E"
        Me.Dispose()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        stNFE.notamarketplaceVE = ""
        Me.Dispose()
    End Sub
End Class
