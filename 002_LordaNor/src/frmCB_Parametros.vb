Partial Public Class frmCB_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Field initializers run before the constructor body, so both objects already exist while
    ''' InitializeComponent builds the layout.
    ''' </summary>
    Private tbCanalEnvio As DataTable = New DataTable()
    Public dsTabelas As DataSet = New DataSet()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
