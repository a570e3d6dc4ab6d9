Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCompraXML_AgruparProdutos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds components that are not controls so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the designer-side fields of a DevExpress form: ribbon buttons and submenus, the
    ''' ribbon page and its groups, one grid with its view and columns, a lookup editor for grid
    ''' cells, and a binding source. Each field is declared WithEvents, so methods in other parts of
    ''' this partial class can handle its events through Handles clauses. Assigning a new object to
    ''' such a field moves those handlers from the old object to the new one. Friend access lets any
    ''' code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The command buttons below are distinct BarButtonItem objects, so each raises its own
    ''' ItemClick event and is told apart by field rather than by caption.
    ''' </summary>
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerDetalhes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdBuscarChaveAcesso As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike the buttons around it, cmdStatus is a BarSubItem, which opens a dropdown of child
    ''' item links instead of raising a command itself.
    ''' </summary>
    Friend WithEvents cmdStatus As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdMarcarSelecionados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDesmarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarMarcados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLimpar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage shows only the RibbonPageGroups it contains, and a bar item appears on the
    ''' ribbon only through a link placed in one of those groups.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' GridView2 presents the rows of GridControl2, and the GridColumn fields are columns of that
    ''' view, so layout and column settings live on the view rather than on the control.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item holds shared editor settings; a grid column shows its cells with this
    ''' lookup editor only when the item is assigned as that column's editor.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' This is a second binding source, separate from the first. Both must stay independent, or
    ''' selecting a row through one would shift the current row of the other.
    ''' </summary>
    Friend WithEvents RepositorionfeprodBindingSource1 As System.Windows.Forms.BindingSource

End Class
