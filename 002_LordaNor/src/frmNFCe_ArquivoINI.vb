''' <summary>
''' Form whose constructor only calls the designer-generated InitializeComponent, which builds its
''' controls before use.
''' </summary>
Public Class frmNFCe_ArquivoINI

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
