''' <summary>
''' Test form that downloads a PDF over HTTP and shows it in a DevExpress PdfViewer. carregar_pdf
''' fetches the bytes from its first link with WebClient, wraps them in a MemoryStream, and loads
''' that stream into the given viewer with a custom zoom factor of 40. It returns True once it
''' finishes, and any download error surfaces as an exception.
''' </summary>
Public Class frmTestePDF

    Private Sub frmTestePDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wc_link As String = "https://documents.example/pdf/sample-document-1.pdf"
        Dim wc_link2 As String = "https://documents.example/pdf/sample-document-2.pdf"
        carregar_pdf(wc_link, wc_link2, PdfViewer1)
    End Sub

    Function carregar_pdf(wc_link As String, wc_link2 As String, pdfpadrao As DevExpress.XtraPdfViewer.PdfViewer) As Boolean
        Dim webClient As System.Net.WebClient = New System.Net.WebClient()
        Dim imageBytes As Byte() = webClient.DownloadData(wc_link)
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream(imageBytes)

        pdfpadrao.LoadDocument(stream)

        pdfpadrao.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.Custom
        pdfpadrao.ZoomFactor = 40

        Return True
    End Function
End Class
