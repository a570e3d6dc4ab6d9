Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports System.Data.OleDb
Imports RestSharp
Imports System.Net.Http
Imports DevExpress.Utils
Imports Google.Apis.Drive.v3.Data
Imports Newtonsoft.Json
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.IO.Compression
Imports DevExpress.XtraRichEdit.Import

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRepositorioNFE
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reference fields start as Nothing, so this container holds nothing until initialization code
    ''' creates it and adds components to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are declared WithEvents, any method in this class with a Handles clause
    ''' naming one of them is attached to whatever instance the field currently holds. Assigning a
    ''' new instance moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a drop-down menu, and a button appears in that menu only when the sub
    ''' item holds a link to it. Declaring a button field next to the sub item does not by itself
    ''' place the button there.
    ''' </summary>
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Several fields keep the designer's numbered default names. Any Handles clause or other code
    ''' that refers to them must use these exact names.
    ''' </summary>
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdLimparItens As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPreencherCodigos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPNCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPICMS As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents cmdVerXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmExcluirL As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarButtonItem is shown on the ribbon only through a link held by one of these page groups.
    ''' Removing a group therefore hides its linked commands, while the item fields still exist.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents fraDistribuicao As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' GridColumn1 and GridColumn2 are declared next to lookup editors. A repository item can be
    ''' assigned to any number of columns as their in-place editor, so changing one editor's
    ''' settings affects every column that uses it.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A BindingSource shares its data and current position with every control bound to it.
    ''' Replacing its DataSource refreshes all of those bindings at the same time.
    ''' </summary>
    Friend WithEvents RepositorionfestatusBindingSource As BindingSource
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositorionfetipomanifestoBindingSource As BindingSource
    ''' <summary>
    ''' These three command buttons are declared after the binding sources but work like the earlier
    ''' ones. They act only when a Handles clause or an added handler is attached to their events.
    ''' </summary>
    Friend WithEvents cmdLojasAtivas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdManifestoAutomatico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdManifestarCiencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' This flag is False until someone sets it, so any behaviour that depends on it stays off when
    ''' a caller never assigns it. Because it is Public, a caller can change it after the form has
    ''' read it.
    ''' </summary>
    Public wl_sincrosefazativo As Boolean
End Class
