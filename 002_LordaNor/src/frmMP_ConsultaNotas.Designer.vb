<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMP_ConsultaNotas
    Inherits DevExpress.XtraEditors.XtraForm

    Dim tbLojas As New DataTable()
    Dim tbCFOP As New DataTable()
    Dim tbICMS As New DataTable()
    Dim ds As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPedidosdeCompra As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navXML As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtEmissao2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEmissao1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents NfecabecBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNFE As Global.LordaNor.dsNFE
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_emissor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colserie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnota As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_cfop As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnatop As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_razaonfe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_cnpj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_cpf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_desconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_produtos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_icms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_ipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_pis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_cofins As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_nota As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radioEmissor As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents radioCFOP As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents RepositoryItemHyperLinkEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NfecfopBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemHyperLinkEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents RepositoryItemHyperLinkEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colcod_emissor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colserie1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnota1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtemissao1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_cfop1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_razaonfe1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_cpf1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_cidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold_estado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_frete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_desconto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_produtos1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_icms1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_ipi1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_pis1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_cofins1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_nota1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colchaveacesso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExportar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDanfe As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
