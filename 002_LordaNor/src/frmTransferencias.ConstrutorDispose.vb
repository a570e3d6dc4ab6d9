Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbloja As New DataTable
    Dim tbtransferencia_status As New DataTable
    Dim tbusuario As New DataTable
    Dim tbtransferencia_origem As New DataTable
    Public tbtransferencia As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped from the finalizer, when managed components may already be gone; components is
        ' Nothing if none were ever added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
