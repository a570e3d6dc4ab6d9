''' <summary>
''' Shows the XML text held in stNFE.wc_xmlvisualizacaoretorno in txtTAG and disposes the form when
''' SimpleButton3 is clicked.
''' </summary>
Public Class frmNFeXMLTexto

    Private Sub frmNFeXMLTexto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtTAG.Text = stNFE.wc_xmlvisualizacaoretorno
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub
End Class
