Public Class frmNFE_TabVelmerex

    ''' <summary>
    ''' The VELMEREX user types here a whole sending tag; on Confirma it is kept in
    ''' stNFE.TAG_Velmerex and the emission sends it instead of the tag it builds.
    ''' </summary>
    Private Sub frmNFE_TabVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtTag.Text = stNFE.TAG_Velmerex & ""
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim wc_tag As String = txtTag.Text
        ' The caller decides whether the line breaks typed in the box go with the tag.
        If stNFE.wl_tiraentertag Then wc_tag = wc_tag.Replace(vbCr, "").Replace(vbLf, "")
        stNFE.TAG_Velmerex = Trim(wc_tag)
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
