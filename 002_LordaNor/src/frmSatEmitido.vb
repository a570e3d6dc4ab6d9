Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Imaging
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSatEmitido
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents cmdFinalizadoEnviado As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' As a Friend WithEvents field, it can be reached from any code in the same assembly, and
    ''' reassigning it detaches any Handles-clause handler from the old item and attaches it to the
    ''' new one.
    ''' </summary>
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem only opens a drop-down; the buttons shown in it are declared as their own
    ''' fields, so each keeps its own events and can be moved to another menu without touching this
    ''' field.
    ''' </summary>
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdLimparItens As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPreencherCodigos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPICMS As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Handlers bind by field name through Handles clauses, so renaming one of these numbered
    ''' default items means renaming it in every handler that refers to it.
    ''' </summary>
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSefaz As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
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
    ''' Every BarButtonItem reports clicks through its ItemClick event, and a single handler may
    ''' list several of these fields in one Handles clause.
    ''' </summary>
    Friend WithEvents cmdDetalhes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmExcluirL As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These items are declared with the same type as the others, so being in a ribbon group or a
    ''' menu affects only where they appear, not how their clicks reach handlers.
    ''' </summary>
    Friend WithEvents cmdLojasAtivas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdManifestoAutomatico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTodos As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The ribbon page and its RibbonPageGroup fields only arrange items on screen; they raise no
    ''' ItemClick, so click logic belongs on the button fields.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdVerXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Underscores in a field name carry into the Handles clause unchanged, so a handler for this
    ''' item names the field exactly as written here.
    ''' </summary>
    Friend WithEvents cmdTrocaXML_Velmerex As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' OpenFileDialog is written without a namespace and this file does not import
    ''' System.Windows.Forms, so it resolves only through the project-level imports. Qualify it
    ''' fully if those imports are ever trimmed, as the other fields here are.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog

    ''' <summary>
    ''' A Boolean field starts as False, so any logic keyed on this flag behaves as off until
    ''' something sets it.
    ''' </summary>
    Dim wl_baixarxml As Boolean
End Class
