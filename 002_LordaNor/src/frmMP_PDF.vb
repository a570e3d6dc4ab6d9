' Displays up to three downloaded PDFs, one per row of tbLinksPdf, in tabbed viewers the user can
' zoom and print. On load, each row's link is fetched into the viewer at that row's position, and
' tabs with no row are hidden. Printing acts on the viewer of the selected tab, and each zoom
' trackbar drives one viewer. A load failure sets stMarketPlace.erroexibirpdf and disposes the
' form.
Imports System.IO
Imports System.Net
Imports DevExpress.XtraPdfViewer

Public Class frmMP_PDF

    Private Sub frmMP_PDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' With no rows, the form is disposed before anything is downloaded.
            If tbLinksPdf.Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem documentos para impressão.")
                Me.Dispose()
            Else
                exibir_aguardando()
                For i = 0 To tbLinksPdf.Rows.Count - 1
                    ' Only indexes 0 to 2 map to a viewer; rows after the third are looped over
                    ' but never loaded.
                    Select Case i
                        Case 0
                            carregar_pdf(CStr(tbLinksPdf.Rows(0).Item("linkpdf")), Me.PdfViewer1)
                        Case 1
                            carregar_pdf(CStr(tbLinksPdf.Rows(1).Item("linkpdf")), Me.PdfViewer2)
                        Case 2
                            carregar_pdf(CStr(tbLinksPdf.Rows(2).Item("linkpdf")), Me.PdfViewer3)
                    End Select
                Next
                fechar_aguardando()
                ' Tabs are hidden by row count: one row hides tabs 2 and 3, two rows hide tab 3,
                ' and three or more keep every tab.
                Select Case tbLinksPdf.Rows.Count
                    Case 1
                        Me.XtraTabPage2.PageVisible = False
                        Me.XtraTabPage3.PageVisible = False
                    Case 2
                        Me.XtraTabPage3.PageVisible = False
                End Select
            End If
        Catch ex As Exception
            ' Any exception from carregar_pdf lands here, so the indicator opened before the loop
            ' is closed again.
            fechar_aguardando()
            stMarketPlace.erroexibirpdf = True
            mensagem("Atenção!", "Não foi possível exibir os arquivos para impressão. Faça o download na tela seguinte.")
            Me.Dispose()
        End Try
    End Sub
    Public Function carregar_pdf(ByVal wc_link As String, pdfpadrao As PdfViewer) As Boolean
        Dim mywebclient As New WebClient
        ' The download is synchronous and its errors are not caught here; they reach the caller,
        ' so the True result only means the method finished.
        Dim PDFDataArray() As Byte = mywebclient.DownloadData(wc_link)
        Dim PDFStreamData As New MemoryStream(PDFDataArray)
        pdfpadrao.LoadDocument(PDFStreamData)
        pdfpadrao.ZoomMode = PdfZoomMode.Custom
        pdfpadrao.ZoomFactor = 40

        Return True
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' The tab index picks the viewer in the same row-to-viewer order used on load.
        Select Case XtraTabControl1.SelectedTabPageIndex
            Case 0
                Me.PdfViewer1.ShowPrintStatusDialog = True
                Me.PdfViewer1.Print()
            Case 1
                Me.PdfViewer2.ShowPrintStatusDialog = True
                Me.PdfViewer2.Print()
            Case 2
                Me.PdfViewer3.ShowPrintStatusDialog = True
                Me.PdfViewer3.Print()
        End Select

    End Sub

    Private Sub ZoomTrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles ZoomTrackBarControl1.EditValueChanged
        If Me.PdfViewer1.Visible = True Then
            Me.PdfViewer1.ZoomFactor = ZoomTrackBarControl1.Value
        End If
    End Sub

    Private Sub ZoomTrackBarControl2_EditValueChanged(sender As Object, e As EventArgs) Handles ZoomTrackBarControl2.EditValueChanged
        If Me.PdfViewer2.Visible = True Then
            Me.PdfViewer2.ZoomFactor = ZoomTrackBarControl2.Value
        End If
    End Sub

    Private Sub ZoomTrackBarControl3_EditValueChanged(sender As Object, e As EventArgs) Handles ZoomTrackBarControl3.EditValueChanged
        If Me.PdfViewer3.Visible = True Then
            Me.PdfViewer3.ZoomFactor = ZoomTrackBarControl3.Value
        End If
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
End Class
