<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmClientesCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents cmdCorrigirCPF As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Declared WithEvents, so any handler with a Handles clause on these buttons binds to the
    ''' instance currently in the field, and assigning a new instance moves those handlers with it.
    ''' </summary>
    Friend WithEvents cmdVerCompras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAnalisesEfetuadas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEditarContratos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdLiberaBloqueia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNegativar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdValidarCelularCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimir As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A DevExpress BarSubItem opens a dropdown of linked bar items rather than raising a click
    ''' action of its own.
    ''' </summary>
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A ribbon page group shows links to bar items on a ribbon page.
    ''' </summary>
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

End Class
