' Designer half of a DevExpress form that declares its panels, a checked combo box, per-form data
' tables, a dataset and decimal totals, and releases designer components when the form is
' disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmEvrovia
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, and the check skips them when the
        ' designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit

    ''' <summary>
    ''' Each form instance gets its own empty tables and dataset.
    ''' </summary>
    Dim tbLoja As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbCategoria As New DataTable
    Dim ds As New DataSet()
    Dim totpant1 As Decimal = 0
    Dim totpatu1 As Decimal = 0
    Dim totpant2 As Decimal = 0
    Dim totpatu2 As Decimal = 0

    Dim wn_tipoatual As Integer = 1

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' InitializeComponent must run first, or the declared controls stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
