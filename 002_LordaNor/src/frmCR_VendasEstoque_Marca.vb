<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCR_VendasEstoque_Marca
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' WithEvents on these Friend fields lets methods in the class attach handlers through Handles
    ''' clauses, and assigning a new control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents lblCategoriaPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVendasCategoria As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasCategoria As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasTotal3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGeral3 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Controls bound through a BindingSource follow its current position, so changing that
    ''' source's DataSource rebinds every control bound to it at once.
    ''' </summary>
    Friend WithEvents categoriaestoqueBindingSource2 As BindingSource
    Friend WithEvents categoriavendasBindingSource1 As BindingSource
    ''' <summary>
    ''' Each XtraTabPage field is separate from the tab control and shows only once it is in the
    ''' control's TabPages collection.
    ''' </summary>
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Nav bar items raise LinkClicked, and WithEvents lets a Handles clause on navSair,
    ''' navImprimirVendas or navImprimirEstoque receive those clicks.
    ''' </summary>
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Each SplitContainerControl has two panels, Panel1 and Panel2, that the user can resize
    ''' against each other.
    ''' </summary>
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents navImprimirVendas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    ''' <summary>
    ''' A NavBarGroupControlContainer hosts ordinary controls inside a nav bar group in place of
    ''' link items.
    ''' </summary>
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A GroupControl draws a captioned border around the controls placed in it.
    ''' </summary>
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl47 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl

End Class
