' Declares the ribbon page, groups, buttons and submenus of a DevExpress form, each held in a
' WithEvents field so methods can bind to its events through Handles clauses, plus three
' class-level fields for state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmModelos
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Friend lets code in the same assembly reach these items, and WithEvents means reassigning a
    ''' field moves any Handles-bound handlers to the new object.
    ''' </summary>
    Friend WithEvents cmdFaltas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdConsultaPreco As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrecoCusto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdPrecoAtacado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdExcluirModelo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirCor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirTamanho As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAcertoCor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDataRecebimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExportarEstoque As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCorrecaoTamanhos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAtribuirCodigo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAtribuirCodigoProprio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSKU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAtribuirEAN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cmdGradeVendas As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' A class-level Dim is a Private field, so both flags start False until code sets them.
    ''' </summary>
    Dim wl_ativo1 As Boolean
    Dim wl_ativo2 As Boolean
    ''' <summary>
    ''' Starts at zero; as an Integer, a running total past Integer.MaxValue throws
    ''' OverflowException under the default checked arithmetic.
    ''' </summary>
    Dim wn_totalgeralrelatoriofaltas As Integer

End Class
