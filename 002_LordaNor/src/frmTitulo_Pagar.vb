Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTitulo_Pagar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every field here is declared WithEvents, so any method whose Handles clause names the field
    ''' is wired to the object the field currently holds. Assigning a new instance moves those
    ''' handlers to it and detaches them from the old one. Friend access lets any code in the same
    ''' assembly reach these items.
    ''' </summary>
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' cmdSair, cmdSair1 and cmdSair2 are three separate BarButtonItem fields. A handler listing
    ''' only one of them in its Handles clause does not run when either of the other two is clicked.
    ''' </summary>
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVendaSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistorico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSalvarCopia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDigital As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down whose entries are links to other bar items. Which buttons appear
    ''' under it is set where links are added to it, not by this declaration.
    ''' </summary>
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdCopiaPedidoLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProcedimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAvisosLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImprimirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirPedidoFotos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirListagem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProdutosEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAlterarLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarContaPrevista As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The name cmdCanelar must be spelled exactly this way in any Handles clause or designer code
    ''' that refers to it. Otherwise the reference fails to compile.
    ''' </summary>
    Friend WithEvents cmdCanelar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSomatoria As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNovo5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' navLayout is a BarSubItem rather than a button, so the layout buttons declared after it are
    ''' reached through its drop-down only if they are linked into it.
    ''' </summary>
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConferidoRetaguarda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPedidoCompra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdZerarDiferenca As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOutroAno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdClonar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' RibbonPage1 is the one RibbonPage field declared here. tilPrincipal and ribG3 are
    ''' RibbonPageGroup fields, which sit inside a page and hold links to bar items.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' cmdVerLancamento is declared after the ribbon fields but is an ordinary BarButtonItem, wired
    ''' to handlers the same way as the buttons above.
    ''' </summary>
    Friend WithEvents cmdVerLancamento As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' As an Integer field this starts at 0 until assigned. Code reading it cannot tell 0 from
    ''' "never set".
    ''' </summary>
    Public wn_contaprevisa As Integer

End Class
