' Declares the designer-generated half of a DevExpress XtraForm: the grids and their columns, the
' binding sources that feed them, the lookup editors used inside grid cells, and the panels,
' buttons, labels and text boxes on the form. Every control field is declared Friend WithEvents,
' so other code in the assembly can reach it and handlers in the rest of the partial class can
' attach to its events with a Handles clause. The class ends with three fields that are not
' controls: a public DataSet and two private values used for the SMS validation step.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Several binding sources are declared side by side. Each one can act as the DataSource of a
    ''' grid or of a lookup editor's list of items.
    ''' </summary>
    Friend WithEvents ClientesfonesBindingSource As BindingSource
    Friend WithEvents AfoneBindingSource As BindingSource
    Friend WithEvents ClientesinternetBindingSource As BindingSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository lookup editor is a shared cell editor that a grid column can use, so one
    ''' instance can serve several columns that show the same list of choices.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClientesrendaBindingSource As BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ClientestiporendaBindingSource As BindingSource
    Friend WithEvents ClientestipocomprovarendaBindingSource As BindingSource
    Friend WithEvents ClientestipotrabalhoBindingSource As BindingSource
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblNegativado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblBloqueio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl40 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtContatoComercial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl34 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtContatoAmigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFoneAmigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Despite its prefix, this is a plain TextEdit, so any validity date shown here is held as
    ''' text and not as a typed Date value.
    ''' </summary>
    Friend WithEvents dtValidadeCelular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdValidarCelular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navTrocarCelular As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCamposObrigatorios As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl

    'Variaveis para mandar sms de validação
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' At class level, Dim means Private. Until it is assigned, this holds the default Date value,
    ''' the earliest date that can be represented, so any comparison with the current time treats it
    ''' as far in the past.
    ''' </summary>
    Dim wd_nowvalidasms As Date
    ''' <summary>
    ''' Starts as False, the Boolean default, until code in the class sets it.
    ''' </summary>
    Dim wl_primeiravalidacao As Boolean
End Class
