' Stands in for the DevExpress rich-text editor (not served by any registry): a RichTextBox whose document takes text at the caret.
Namespace DevExpress.XtraRichEdit
    Public Enum DocumentFormat
        Undefined
        PlainText
        Rtf
        Html
        OpenXml
    End Enum
    Public Class DocumentSaveOptions
        Public Property CurrentFormat As DocumentFormat
    End Class
    Public Class RichEditControlOptions
        Public ReadOnly Property DocumentSaveOptions As New DocumentSaveOptions
    End Class

    ''' <summary>
    ''' Derives from RichTextBox, so callers reach the WinForms members and plain-text editing. The
    ''' DevExpress RichEditControl is not a RichTextBox.
    ''' </summary>
    Public Class RichEditControl
        Inherits RichTextBox
        Public Sub New()
            Document = New DevExpress.XtraRichEdit.API.Native.Document(Me)
        End Sub
        Public ReadOnly Property Document As DevExpress.XtraRichEdit.API.Native.Document
        Public ReadOnly Property Options As New RichEditControlOptions
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.API.Native
    Public Class DocumentPosition
        Public Sub New(posicao As Integer)
            ToInt = posicao
        End Sub
        Public ReadOnly Property ToInt As Integer
    End Class
    Public Class Document
        Private ReadOnly wo_caixa As RichTextBox
        Friend Sub New(caixa As RichTextBox)
            wo_caixa = caixa
        End Sub
        Public ReadOnly Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(wo_caixa.SelectionStart)
            End Get
        End Property
        ' The HTML is shown as its plain text: tags are dropped and line breaks kept.
        Public Sub InsertHtmlText(pos As DocumentPosition, html As String)
            Dim texto = System.Text.RegularExpressions.Regex.Replace(html, "<\s*(br|/p|/div|/li)\s*/?>", vbLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            texto = System.Net.WebUtility.HtmlDecode(System.Text.RegularExpressions.Regex.Replace(texto, "<[^>]*>", ""))
            wo_caixa.SelectionStart = Math.Min(pos.ToInt, wo_caixa.TextLength)
            wo_caixa.SelectionLength = 0
            wo_caixa.SelectedText = texto
        End Sub
    End Class
End Namespace
