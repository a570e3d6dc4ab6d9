' Stands in for the DevExpress PDF viewer (not served by any registry): a panel that loads a document and shows its name and size.
Namespace DevExpress.XtraPdfViewer
    Public Enum PdfNavigationPaneVisibility
        [Default]
        Visible
        Hidden
        Collapsed
    End Enum
    Public Enum PdfZoomMode
        Custom
        ActualSize
        PageLevel
        FitToWidth
        FitToVisible
    End Enum

    Public Class PdfViewer
        Inherits Control
        Private ReadOnly wo_rotulo As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .BackColor = Color.White}
        Private wo_dados As Byte()
        Private wc_nome As String = ""
        Public Sub New()
            Controls.Add(wo_rotulo)
        End Sub
        Public Property DetachStreamAfterLoadComplete As Boolean
        Public Property NavigationPaneInitialVisibility As PdfNavigationPaneVisibility
        Public Property MenuManager As Object
        Public Property ZoomMode As PdfZoomMode
        Public Property ShowPrintStatusDialog As Boolean
        Private wn_zoom As Single = 100
        Public Property ZoomFactor As Single
            Get
                Return wn_zoom
            End Get
            Set(value As Single)
                wn_zoom = value
                Mostrar()
            End Set
        End Property
        Public Sub LoadDocument(fluxo As System.IO.Stream)
            Using m As New System.IO.MemoryStream
                fluxo.CopyTo(m)
                wo_dados = m.ToArray()
            End Using
            wc_nome = If(TypeOf fluxo Is System.IO.FileStream, DirectCast(fluxo, System.IO.FileStream).Name, "(documento em memória)")
            Mostrar()
        End Sub
        ' Printing lists the loaded document in a plain window.
        Public Sub Print()
            If wo_dados Is Nothing Then Exit Sub
            DevExpress.XtraPrinting.JanelaVisualizacao.Mostrar("Impressão", {wo_rotulo.Text})
        End Sub

        Private Sub Mostrar()
            If wo_dados Is Nothing Then
                wo_rotulo.Text = ""
            Else
                wo_rotulo.Text = "PDF: " & System.IO.Path.GetFileName(wc_nome) & vbCrLf & wo_dados.Length.ToString("N0") & " bytes" & vbCrLf & "Zoom: " & wn_zoom & "%"
            End If
        End Sub
    End Class
End Namespace
