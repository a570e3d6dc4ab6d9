Partial Public Class frmCredContratosCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public dsTabelas As DataSet = New DataSet
    ''' <summary>
    ''' Set once when the form is created, so it stays the same if the form is left open past
    ''' midnight.
    ''' </summary>
    Dim wd_datadehoje As Date = Today

    Dim tbAuxProtesto As DataTable = New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skips disposal when no component container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
