Imports Newtonsoft.Json
Imports RestSharp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMP_TransferenciasFull
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each toolbar item below is declared WithEvents, so a handler elsewhere in the class that
    ''' names it in a Handles clause is attached when the field is assigned. It is detached if the
    ''' field is set to another instance or to Nothing. Renaming a field breaks those Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarSubItem is a drop-down container that holds other bar items, while the BarButtonItem
    ''' fields around it raise ItemClick themselves.
    ''' </summary>
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovaTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAutorizarTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEnviarFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarAutorizacao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDesmembrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProvisorioEnviarTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProvisorioReceberTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRetornarPendente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCarregarQtd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPercentualLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The ribbon page and its page groups only display bar items. A BarButtonItem appears on the
    ''' ribbon only after it is added to a group's item links.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' GridControl1 hosts views, and GridView1 and GridView2 are both GridView instances. Only the
    ''' view set as the control's MainView, or one registered in its level tree, is shown.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A GridColumn reaches its data through its FieldName property, not through this field's name,
    ''' so renaming the field leaves the column's data link unchanged.
    ''' </summary>
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colusuario_emissao As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are shared editor templates that columns reference through ColumnEdit, so
    ''' one instance can serve several columns at once.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents coldtsaida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_lojaentrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_cor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocustoult As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BindingSource passes current-position and list-change notifications between its DataSource
    ''' and the controls bound to it.
    ''' </summary>
    Friend WithEvents TransferenciafullBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DsEstoqueFull, DsLogin and DsMPAuto are typed DataSet classes from the LordaNor namespace. A
    ''' BindingSource reading one of them sees only the rows loaded into that instance.
    ''' </summary>
    Friend WithEvents DsEstoqueFull As LordaNor.dsEstoqueFull
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLogin As LordaNor.dsLogin
    Friend WithEvents MpcontafullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMPAuto As LordaNor.dsMPAuto
    Friend WithEvents TransferenciafullstatusBindingSource As System.Windows.Forms.BindingSource


End Class
