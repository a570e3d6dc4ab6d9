Imports System.ComponentModel
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports RestSharp
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDefeitosFornecedor
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Friend WithEvents cmdEditarTransferencia As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each of these fields is declared WithEvents, so any method whose Handles clause names one of
    ''' them is attached to whatever object the field holds at that moment. Assigning a new item
    ''' moves those handlers to it, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents cmdExcluirTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEditarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTEF As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down container in the DevExpress bar system. The entries it shows are
    ''' the links added to it, not the fields declared after it here, so this declaration order says
    ''' nothing about how the menus nest.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly, not only this form, read or replace these
    ''' items. Replacing one rebinds the handlers that name it in a Handles clause.
    ''' </summary>
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVendaSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistorico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSalvarCopia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFinalizar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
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
    ''' This field has the same BarSubItem type as the numbered sub-items and behaves the same way.
    ''' Only its name sets it apart.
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
    Friend WithEvents cmdNovaTransferencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAgruparEnvios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEnviarFornecedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarEnvio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTratativa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDesmembrar As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage shows items only through the RibbonPageGroup objects added to its Groups
    ''' collection, and a group shows only the links added to it. A button that is created but never
    ''' linked into a group or sub-item stays hidden.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' These groups are plain fields like the buttons. Their order on the page comes from the order
    ''' in which they are added to it, not from the order they are declared here.
    ''' </summary>
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Public field, not a property. It is 0 until assigned, and any code holding the form can set
    ''' it.
    ''' </summary>
    Public wn_cnpjfornecedor As Integer
End Class
