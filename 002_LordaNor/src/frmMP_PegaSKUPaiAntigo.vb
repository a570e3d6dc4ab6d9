''' <summary>
''' Asks the user for an SKU, trims it, and on confirm stores it in the shared
''' stMarketPlace.skuantigo before closing; the cancel routine instead clears that field and closes.
''' </summary>
Public Class frmMP_PegaSKUPaiAntigo

    Private Sub frmMP_PegaSKUPaiAntigo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtSKU.Text = ""

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtSKU.Text = Trim(txtSKU.Text)

        ' Checked after trimming, so whitespace-only input is rejected and the form stays open.
        If txtSKU.Text = "" Then
            mensagem("Atenção!", "Informe o SKU.")

            Exit Sub
        End If

        stMarketPlace.skuantigo = txtSKU.Text

        Dispose()

    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs)

        ' Clears any SKU stored by an earlier confirm.
        stMarketPlace.skuantigo = ""

        Dispose()

    End Sub
End Class
