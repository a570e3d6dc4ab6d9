<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMP_PedidosLoja
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field below can be reached from any code in the same assembly.
    ''' Because of WithEvents, assigning a new object to one of these fields moves any Handles-bound
    ''' event handlers to that object, and setting it to Nothing disconnects them.
    ''' </summary>
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdCopiaPedidoLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProcedimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAvisosLoja As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down container. A BarButtonItem appears on screen only where a link
    ''' to it is added to a sub-item or a ribbon page group, so declaring the field alone places
    ''' nothing in the ribbon.
    ''' </summary>
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImprimirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirPedidoFotos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirListagem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProdutosEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdEnviadoFinalizado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFinalizadoEnviado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExportarProdutos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage shows the RibbonPageGroup instances added to it, and each group shows the bar
    ''' item links added to it. A group with no links renders empty.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A RepositoryItemLookUpEdit holds editor settings rather than being a live control. A grid
    ''' column uses it as its in-place editor only when it is assigned as that column's ColumnEdit,
    ''' and one repository item can serve several columns at once.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' The BindingSource sits between a data source and the controls bound to it. Its DataSource
    ''' and DataMember decide which list it exposes, and the field holds Nothing until an instance
    ''' is assigned.
    ''' </summary>
    Friend WithEvents QtditenspedidoBindingSource As BindingSource
    Friend WithEvents cmdDanfeEtiqueta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grupoAvancado As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEmissaoLote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAguardandoLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEmitirNFe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdConferidoLoja As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These four fields are Public, so any caller can read or replace them. They hold Nothing
    ''' until assigned, so code that reads them must not run before they are set.
    ''' </summary>
    Public dsPedido As DataSet
    Public dsTabelas As DataSet
    Public tbRelacaoProdutos As DataTable
    Public tbDanfeEtq As DataTable
    ''' <summary>
    ''' Private, so only members of this class can reach this table. carrega_dataset fills it.
    ''' </summary>
    Private tbCanalAux As New DataTable

End Class
