<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Friend WithEvents fields like this one can be tied to event handlers through Handles clauses
    ''' elsewhere in the partial class, and any code in the same assembly can reach them.
    ''' </summary>
    Friend WithEvents fraPrioridade4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A SpinEdit holds a numeric value that the user can type or step with its arrow buttons, and
    ''' code reads it through Value or EditValue.
    ''' </summary>
    Friend WithEvents spQtdEmissaoAtende As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spQtdEmissaoPrioridade As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A RadioGroup shows a fixed set of items and reports the chosen item's value through
    ''' EditValue, raising SelectedIndexChanged whenever the selection moves.
    ''' </summary>
    Friend WithEvents optPedidosEntreLojas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl43 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spMargemDiferenciadaLojas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spMargemPadraoLojas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A LookUpEdit lists rows from its DataSource, and EditValue takes the ValueMember field of
    ''' the row picked.
    ''' </summary>
    Friend WithEvents cmbCanalLojas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraPedidosLojas As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraRecusas As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optauto_redirecinar_recusas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl52 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEstoqueAutomatico As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optauto_fulfillment As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraComputadorEstoque As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbComputadorEstoque As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A GridControl draws its DataSource through a view object such as a GridView, and each
    ''' GridColumn shows the field named by its FieldName.
    ''' </summary>
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colautorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A LabelControl only displays the string assigned to its Text property and takes no input.
    ''' </summary>
    Friend WithEvents lblEsteComputador As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optenviosmspedidointerno As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A MemoEdit accepts multi-line text, and code can read it from Text or EditValue.
    ''' </summary>
    Friend WithEvents txtmsgsmspedidointerno As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optcancelamentofullautomatico As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Like the other SpinEdit fields, this editor yields a decimal through Value, so callers that
    ''' need a whole number must convert it.
    ''' </summary>
    Friend WithEvents spdiasbuscacancelamentofull As DevExpress.XtraEditors.SpinEdit

End Class
