Imports DevExpress.XtraReports.UI
Imports RestSharp
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports System.Net.Http
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports MimeTypeMap.List.MimeTypeMap
Imports System.Globalization.CultureInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProvisoes
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarSubItem fields such as this one are drop-down containers: they show a menu of other bar
    ''' items linked to them and do not run a command themselves, so clicks are normally handled on
    ''' the linked BarButtonItem fields.
    ''' </summary>
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' WithEvents lets any method with a Handles clause naming this field receive its events (such
    ''' as ItemClick). Assigning a different item to the field moves those handlers to the new
    ''' object, and assigning Nothing detaches them. Friend access makes these items reachable from
    ''' any code in the same assembly, not only from this form.
    ''' </summary>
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
    Friend WithEvents cmdOutroAno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOutroCusto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' navLayout is typed as a BarSubItem, unlike the command fields around it, so it works only as
    ''' a menu holding other items.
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
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLancaDuplo As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage shows bar items only through RibbonPageGroup objects like the two fields below.
    ''' An item appears in the ribbon once one of those groups holds a link to it.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' As an Integer field this starts at 0, not Nothing. Code that reads it cannot tell "not yet
    ''' set" apart from a real code of 0 unless something assigns it first.
    ''' </summary>
    Public wn_codigocentrocusto As Integer
    ''' <summary>
    ''' A String field starts as Nothing, not an empty string, until it is assigned. Being Public,
    ''' it is not kept in step with wn_codigocentrocusto; each can be set without the other.
    ''' </summary>
    Public wc_descricaocentrocusto As String
End Class
