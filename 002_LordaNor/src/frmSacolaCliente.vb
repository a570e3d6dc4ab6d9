Imports DevExpress.XtraGrid
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars.Ribbon

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSacolaCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the form's ribbon commands, submenus, ribbon page and page groups as Friend
    ''' WithEvents fields, alongside a DataSet and a public DataTable. Because each control field is
    ''' WithEvents, handlers elsewhere in the class can attach through Handles clauses. When the
    ''' designer assigns a new instance to one of these fields, those handlers move to the new
    ''' instance. Friend access lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents cmdCadastroCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down entry that lists the bar items linked into it. Moving a button
    ''' between submenus means changing those links, not these declarations.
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
    ''' <summary>
    ''' These fields keep designer default names. Renaming one requires updating every Handles
    ''' clause and designer reference that uses it, because Visual Basic binds those by field name
    ''' at compile time.
    ''' </summary>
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
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The page contains the two page groups declared below. Bar items appear on this page through
    ''' links added to those groups or to their submenus.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Declaring this field last does not place it last on the ribbon. Display order comes from the
    ''' order of links inside the groups and submenus.
    ''' </summary>
    Friend WithEvents cmdSacolasCliente As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' This field is declared without WithEvents, so its events can be handled only through
    ''' AddHandler, never through Handles.
    ''' </summary>
    Private dsTabelas As New DataSet
    ''' <summary>
    ''' As a Public field, any code holding a reference to the form can read or replace this table.
    ''' Replacing the reference does not rebind any control that was bound to the earlier table.
    ''' </summary>
    Public tbSacolas As New DataTable

End Class
