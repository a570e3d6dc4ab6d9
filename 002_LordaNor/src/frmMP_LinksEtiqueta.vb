''' <summary>
''' Shows up to three PDF links from the shared table tbLinksPdf as labels, hides the frames it does
''' not use, and passes a clicked label's text to Process.Start.
''' </summary>
Public Class frmMP_LinksEtiqueta
    Private Sub frmMP_LinksEtiqueta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no rows, the form shows a message, disposes itself and stops loading.
        If tbLinksPdf.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem documentos para download.")
            Dispose()
            Exit Sub
        End If
        ' Only rows 0 to 2 fill labels, and any further rows are ignored.
        For vIndice As Integer = 0 To tbLinksPdf.Rows.Count - 1
            Select Case vIndice
                Case 0 : lblDoc1.Text = tbLinksPdf.Rows(0).Item("linkpdf")
                Case 1 : lblDoc2.Text = tbLinksPdf.Rows(1).Item("linkpdf")
                Case 2 : lblDoc3.Text = tbLinksPdf.Rows(2).Item("linkpdf")
            End Select
        Next
        ' For example, one row hides frames 2 and 3, two rows hide frame 3, and three or more rows
        ' leave all frames visible.
        Select Case tbLinksPdf.Rows.Count
            Case 1
                fraDoc2.Visible = False
                fraDoc3.Visible = False
            Case 2
                fraDoc3.Visible = False
        End Select
    End Sub

    Private Sub lblDoc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDoc1.Click
        Diagnostics.Process.Start(lblDoc1.Text)
    End Sub

    Private Sub lblDoc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDoc2.Click
        Diagnostics.Process.Start(lblDoc2.Text)
    End Sub

    Private Sub lblDoc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDoc3.Click
        Diagnostics.Process.Start(lblDoc3.Text)
    End Sub

End Class
