<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNFE_Painel
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the form's components that are not child controls, so they can be disposed as a group
    ''' when the form is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Ribbon groups and bar buttons are declared WithEvents, so handlers in this class can bind to
    ''' them through Handles clauses, and Friend lets other code in the assembly reach them.
    ''' </summary>
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Assigning a new BarButtonItem to one of these WithEvents fields moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents cmdDANFE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProvisoria As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReemitirSEFAZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarSEFAZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConsulta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Until assigned, each field is Nothing, so its Handles-bound handlers cannot fire.
    ''' </summary>
    Friend WithEvents cmdAjusteImpostos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirLista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEditarLivre As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDownloadXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdOcorrencias As DevExpress.XtraBars.BarButtonItem

End Class
