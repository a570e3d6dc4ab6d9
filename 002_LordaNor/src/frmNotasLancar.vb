<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmNotasLancar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls, and WithEvents lets
    ''' methods of this class attach to their events with a Handles clause; assigning a new object
    ''' to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A BindingSource holds no rows of its own; it passes position and change notifications
    ''' between its DataSource and the controls bound to it.
    ''' </summary>
    Friend WithEvents ListapedidoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colcodigopedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' DevExpress repository items are shared editor settings that grid columns or in-place editors
    ''' point to, so one item can serve several columns at once.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' NavBar items raise LinkClicked when clicked.
    ''' </summary>
    Friend WithEvents navExcluirTodasLinhas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A LookUpEdit stores the ValueMember of the chosen row in EditValue while it shows the
    ''' DisplayMember text.
    ''' </summary>
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CpccustoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' RadioGroup.EditValue holds the Value of the selected item, not its caption.
    ''' </summary>
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navExcluirAberto As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCNPJ As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents FornecedorenderecoBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' As an instance field, this typed DataSet belongs to one form object unless code assigns a
    ''' shared one.
    ''' </summary>
    Friend WithEvents DsFornecedor As LordaNor.dsFornecedor
    Friend WithEvents navLimparCC As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' A class-level Integer starts at 0 before any assignment, and Dim keeps it Private to the
    ''' form.
    ''' </summary>
    Dim wn_incidenciainicial As Integer

End Class
