' Designer-side half of a DevExpress form that declares its navigation bar, group panels and
' labels as WithEvents fields, alongside a store DataTable and a query DataSet. The constructor
' must call InitializeComponent before any control field is used, and Dispose frees the shared
' components container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissoesPremios
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents navConfiguracoes As Global.DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl5 As Global.DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblComissao As Global.DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavBarControl2 As Global.DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As Global.DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As Global.DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As Global.DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As Global.DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As Global.DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As Global.DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As Global.DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Created inline, so the field is never Nothing once the form is constructed.
    ''' </summary>
    Private tbLoja As New DataTable
    Public dsConsulta As New DataSet
    Private Const CP_NOCLOSE_BUTTON As Integer = 512

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, and it is released only on an explicit dispose, not during
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub
End Class
