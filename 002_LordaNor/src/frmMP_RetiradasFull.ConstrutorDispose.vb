Partial Public Class frmMP_RetiradasFull
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Dim tbContasFull As New DataTable
    Public tbtransferencia As New DataTable
    Dim tbtransferencia_status As New DataTable
    Dim tbusuario As New DataTable
    Dim tbloja As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose; from the finalizer, disposing is
        ' False and managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs last, after the form's own components.
        MyBase.Dispose(disposing)
    End Sub

End Class
