Imports LordaNor.ConnUtil
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCR_EstoqueVendaPedido
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Grid columns declared WithEvents let any method in this partial class handle their events
    ''' through a Handles clause. Assigning a different column object to one of these fields moves
    ''' those handlers to the new object.
    ''' </summary>
    Friend WithEvents colcusto_receber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtd_atrasado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvendas_atrasado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcusto_atrasado As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that several grid columns can share. Changing its
    ''' settings affects every column that uses it, not just one.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Those controls
    ''' follow its current position and list rather than reading the data source directly.
    ''' </summary>
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMarkupMedio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraRecebido As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdHojeRecebido As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A DateEdit's EditValue can be Nothing when no date is chosen. Code that reads dtRecebido1
    ''' and dtRecebido2 as a range has to allow for an empty value, and for a start that comes after
    ''' the end, since nothing here orders them.
    ''' </summary>
    Friend WithEvents dtRecebido2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtRecebido1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rRecebido As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCompras As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdHojeCompras As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtCompras2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' dtCompras1 pairs with dtCompras2 in the same way: each date is independent and either may be
    ''' empty.
    ''' </summary>
    Friend WithEvents dtCompras1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rCompras As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A CheckedComboBoxEdit lets the user tick several items at once. Its value therefore
    ''' describes a set of choices rather than a single item.
    ''' </summary>
    Friend WithEvents cmbSubCategoria As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents rSubCategoria As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SubcategoriaBindingSource As BindingSource
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A NavBarItem raises LinkClicked when one of its links in a NavBarControl is clicked. That
    ''' event is where an action attached to navFiltrar would run.
    ''' </summary>
    Friend WithEvents navFiltrar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraModelo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblModelo As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A RadioGroup allows only one of its items to be selected at a time. Its EditValue is the
    ''' value of that selected item.
    ''' </summary>
    Friend WithEvents optModelo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraPreco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraValor As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rPreco As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Each CalcEdit keeps its own value. Nothing in these declarations keeps the minimum below the
    ''' maximum.
    ''' </summary>
    Friend WithEvents calMaximo As DevExpress.XtraEditors.CalcEdit
    ''' <summary>
    ''' calMinimo's Value is a Decimal, so comparisons with it use decimal arithmetic rather than
    ''' floating point.
    ''' </summary>
    Friend WithEvents calMinimo As DevExpress.XtraEditors.CalcEdit
    ''' <summary>
    ''' An XtraScrollableControl shows scroll bars when its child controls extend past its visible
    ''' area.
    ''' </summary>
    Friend WithEvents scroll1 As DevExpress.XtraEditors.XtraScrollableControl

    ''' <summary>
    ''' This starts at 0 until assigned. If code treats 0 as unset, it cannot tell that apart from a
    ''' real 0.
    ''' </summary>
    Dim wn_codigomodelo As Integer
End Class
