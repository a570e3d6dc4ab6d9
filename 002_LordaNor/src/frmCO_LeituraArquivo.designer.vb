<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCO_LeituraArquivo
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CoarquivoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConciliacao As LordaNor.dsConciliacao
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_usuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_tipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_adm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtleitura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtarquivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtinicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdconciliado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlconciliado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsLogin As LordaNor.dsLogin
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CotipoarquivoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CoadmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CostatusarquivoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents navLerNovo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents navConciliar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdPendente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLido As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optData As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAdm As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents navLojasConciliadas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluirArquivo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents navWBuy As DevExpress.XtraNavBar.NavBarItem
End Class
