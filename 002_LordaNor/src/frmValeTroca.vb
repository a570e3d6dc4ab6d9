<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValeTroca
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each control field below is declared WithEvents, so Handles clauses on it keep working when
    ''' a new instance is assigned: the assignment detaches handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Holds the ribbon pages, page groups, drop-down menus and command buttons of a DevExpress
    ''' XtraForm as Friend fields, so that other code in the same assembly and the Handles clauses
    ''' in this partial class can refer to each control by field name. Renaming a field therefore
    ''' breaks every Handles clause and outside reference that uses the old name.
    ''' </summary>
    Friend WithEvents cmdConfigurar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarSubItem fields are drop-down entries and BarButtonItem fields are clickable commands. The
    ''' order of these declarations does not decide which buttons appear under which drop-down,
    ''' because a BarSubItem shows only the items added to its ItemLinks.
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
    Friend WithEvents cmdEnviadoFinalizado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFinalizadoEnviado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' cmdSalvaLayout1 and cmdExcluiLayout2 are separate fields from cmdSalvarLayout1 and
    ''' cmdExcluirLayout1 further down. A handler bound to one field does not fire for a click on
    ''' the other, even if both buttons show the same caption.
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
    Friend WithEvents cmdReimpressao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVerPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistoricoCancela As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' These cmdA buttons are separate objects from cmdAlterarStatus and cmdAlterarValor above, so
    ''' each one needs its own handler or its own entry in a shared Handles list.
    ''' </summary>
    Friend WithEvents cmdAValidade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdACliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvarLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirLayout1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' RibbonPage1 is a ribbon tab, and the RibbonPageGroup fields are the titled blocks inside a
    ''' page. A BarButtonItem shows on the ribbon only through a link added to one of these groups.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribSair As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribPedido As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
