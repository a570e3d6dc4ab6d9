Partial Class frmNFE_emissornovo
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer

    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_emissornovo))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdSalvar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNovaNota = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTEF = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVendaSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSalvarCopia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarNota = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTroco = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdCopiaPedidoLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProcedimento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAvisosLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImprimirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirPedidoFotos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirListagem = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProdutosEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdEnviadoFinalizado = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFinalizadoEnviado = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirEspelho = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdExcluirNota = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdInutilizar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCartaCorrecao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdComplementoICMS = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAjusteImpostos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirLista = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarLivre = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDANFE = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProvisoria = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReemitirSEFAZ = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarSEFAZ = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdConsulta = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEmitente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirDanfe = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCertificado = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSairTela = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdINI = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.fraVelmerex = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spSerie = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.spUltimaNota = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFone = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbRegime = New DevExpress.XtraEditors.LookUpEdit()
        Me.NferegimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFE = New LordaNor.dsNFE()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.EnderecoexibeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCertificado = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIDCSC = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCSC = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLinkProducao = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtobsSAT = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcofins_aliquotaST = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcofins_cstST = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.txtpis_aliquotaST = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.txtpis_cstST = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.txticms_aliquotaST = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.txticms_cstST = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcfopst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcofins_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcofins_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.txtpis_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.txtpis_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.txticms_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.txticms_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.txtcfop = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraVelmerex2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.NfeemissordetalhadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_lojaesquema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.cmdLimpar = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCompleto = New System.Windows.Forms.RichTextBox()
        Me.fraBase = New DevExpress.XtraEditors.GroupControl()
        Me.txtBase = New System.Windows.Forms.RichTextBox()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerex.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.spUltimaNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.cmbRegime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NferegimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnderecoexibeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtIDCSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtCSC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtLinkProducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtobsSAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.txtcofins_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.txtcofins_cstST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.txtpis_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.txtpis_cstST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.txticms_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.txticms_cstST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.txtcfopst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.txtcofins_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtcofins_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.txtpis_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.txtpis_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.txticms_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txticms_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.txtcfop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.fraVelmerex2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerex2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfeemissordetalhadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.fraBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBase.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdSalvar, Me.cmdNovaNota, Me.cmdEditarPedido, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdSalvarCopia, Me.cmdEditarNota, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdEnviadoFinalizado, Me.cmdFinalizadoEnviado, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvaLayout1, Me.cmdExcluiLayout2, Me.cmdSair1, Me.cmdImprimirEspelho, Me.BarSubItem5, Me.cmdExcluirNota, Me.cmdInutilizar, Me.cmdCartaCorrecao, Me.cmdComplementoICMS, Me.cmdDANFE, Me.cmdProvisoria, Me.cmdReemitirSEFAZ, Me.cmdCancelarSEFAZ, Me.cmdConsulta, Me.cmdAjusteImpostos, Me.cmdImprimirLista, Me.cmdEditarLivre, Me.cmdEmitente, Me.cmdImprimirDanfe, Me.cmdCertificado, Me.cmdSairTela, Me.cmdINI})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 64
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(998, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Caption = "Salvar Emissor"
        Me.cmdSalvar.Id = 3
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Tag = "450240005"
        '
        'cmdNovaNota
        '
        Me.cmdNovaNota.Caption = "Nova & Nota"
        Me.cmdNovaNota.Id = 4
        Me.cmdNovaNota.ImageOptions.SvgImage = CType(resources.GetObject("cmdNovaNota.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNovaNota.Name = "cmdNovaNota"
        Me.cmdNovaNota.Tag = "450240010"
        '
        'cmdEditarPedido
        '
        Me.cmdEditarPedido.Caption = "Visualizar e Imprimir"
        Me.cmdEditarPedido.Id = 5
        Me.cmdEditarPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarPedido.Name = "cmdEditarPedido"
        Me.cmdEditarPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEditarPedido.Tag = "100100020"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdTEF
        '
        Me.cmdTEF.Caption = "TEF"
        Me.cmdTEF.Id = 7
        Me.cmdTEF.ImageOptions.SvgImage = CType(resources.GetObject("cmdTEF.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTEF.Name = "cmdTEF"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Cancelar"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Enviado -> Finalizado"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia.Id = 19
        Me.cmdSalvarCopia.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarCopia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        Me.cmdSalvarCopia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdSalvarCopia.Tag = "100100070"
        '
        'cmdEditarNota
        '
        Me.cmdEditarNota.Caption = "Editar Nota"
        Me.cmdEditarNota.Id = 20
        Me.cmdEditarNota.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarNota.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarNota.Name = "cmdEditarNota"
        Me.cmdEditarNota.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEditarNota.Tag = "450240020"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdCopiaPedidoLoja
        '
        Me.cmdCopiaPedidoLoja.Caption = "Cópia Pedido para Loja"
        Me.cmdCopiaPedidoLoja.Id = 23
        Me.cmdCopiaPedidoLoja.Name = "cmdCopiaPedidoLoja"
        Me.cmdCopiaPedidoLoja.Tag = "100100025"
        '
        'cmdProcedimento
        '
        Me.cmdProcedimento.Caption = "Procedimento Loja"
        Me.cmdProcedimento.Id = 24
        Me.cmdProcedimento.Name = "cmdProcedimento"
        Me.cmdProcedimento.Tag = "100100030"
        '
        'cmdAvisosLoja
        '
        Me.cmdAvisosLoja.Caption = "Avisos para Loja"
        Me.cmdAvisosLoja.Id = 25
        Me.cmdAvisosLoja.Name = "cmdAvisosLoja"
        Me.cmdAvisosLoja.Tag = "100100065"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Impressão"
        Me.BarSubItem3.Id = 26
        Me.BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedidoFotos), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirListagem), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProdutosEtiquetas)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Id = 27
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        Me.cmdImprimirPedido.Tag = "100100050"
        '
        'cmdImprimirPedidoFotos
        '
        Me.cmdImprimirPedidoFotos.Caption = "Imprimir Pedido/Fotos"
        Me.cmdImprimirPedidoFotos.Id = 29
        Me.cmdImprimirPedidoFotos.Name = "cmdImprimirPedidoFotos"
        Me.cmdImprimirPedidoFotos.Tag = "100100140"
        '
        'cmdImprimirListagem
        '
        Me.cmdImprimirListagem.Caption = "Imprimir Listagem"
        Me.cmdImprimirListagem.Id = 30
        Me.cmdImprimirListagem.Name = "cmdImprimirListagem"
        '
        'cmdProdutosEtiquetas
        '
        Me.cmdProdutosEtiquetas.Caption = "Listagem para Fornecedor"
        Me.cmdProdutosEtiquetas.Id = 31
        Me.cmdProdutosEtiquetas.Name = "cmdProdutosEtiquetas"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Id = 28
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Atualizar Recebido/Receber"
        Me.BarButtonItem16.Id = 32
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviadoFinalizado), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdFinalizadoEnviado)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdEnviadoFinalizado
        '
        Me.cmdEnviadoFinalizado.Caption = "Enviado -> Finalizado"
        Me.cmdEnviadoFinalizado.Id = 34
        Me.cmdEnviadoFinalizado.Name = "cmdEnviadoFinalizado"
        Me.cmdEnviadoFinalizado.Tag = "100130040"
        '
        'cmdFinalizadoEnviado
        '
        Me.cmdFinalizadoEnviado.Caption = "Finalizado -> Enviado"
        Me.cmdFinalizadoEnviado.Id = 35
        Me.cmdFinalizadoEnviado.Name = "cmdFinalizadoEnviado"
        Me.cmdFinalizadoEnviado.Tag = "100130050"
        '
        'cmdCancelarPedido
        '
        Me.cmdCancelarPedido.Caption = "Cancelar Pedido"
        Me.cmdCancelarPedido.Id = 36
        Me.cmdCancelarPedido.Name = "cmdCancelarPedido"
        Me.cmdCancelarPedido.Tag = "100100080"
        '
        'cmdExcluirPedido
        '
        Me.cmdExcluirPedido.Caption = "Excluir Pedido"
        Me.cmdExcluirPedido.Id = 37
        Me.cmdExcluirPedido.Name = "cmdExcluirPedido"
        Me.cmdExcluirPedido.Tag = "100100110"
        '
        'cmdReceber
        '
        Me.cmdReceber.Caption = "Receber Mercadoria"
        Me.cmdReceber.Id = 38
        Me.cmdReceber.Name = "cmdReceber"
        Me.cmdReceber.Tag = "100100120"
        '
        'cmdStatusRecebido
        '
        Me.cmdStatusRecebido.Caption = "Alterar Status para RECEBIDO"
        Me.cmdStatusRecebido.Id = 39
        Me.cmdStatusRecebido.Name = "cmdStatusRecebido"
        Me.cmdStatusRecebido.Tag = "100100130"
        '
        'cmdAbrirPedido
        '
        Me.cmdAbrirPedido.Caption = "Alterar Status para EM ABERTO"
        Me.cmdAbrirPedido.Id = 40
        Me.cmdAbrirPedido.Name = "cmdAbrirPedido"
        Me.cmdAbrirPedido.Tag = "100100150"
        '
        'navLayout
        '
        Me.navLayout.Caption = "Layout"
        Me.navLayout.Id = 41
        Me.navLayout.ImageOptions.SvgImage = CType(resources.GetObject("navLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout2)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout2
        '
        Me.cmdExcluiLayout2.Caption = "Excluir"
        Me.cmdExcluiLayout2.Id = 43
        Me.cmdExcluiLayout2.Name = "cmdExcluiLayout2"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirEspelho
        '
        Me.cmdImprimirEspelho.Caption = "Imprimir Espelho"
        Me.cmdImprimirEspelho.Id = 45
        Me.cmdImprimirEspelho.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimirEspelho.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimirEspelho.Name = "cmdImprimirEspelho"
        Me.cmdImprimirEspelho.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdImprimirEspelho.Tag = "450240040"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Outras Opções"
        Me.BarSubItem5.Id = 46
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirNota), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdInutilizar), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCartaCorrecao), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdComplementoICMS), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAjusteImpostos), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirLista), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEditarLivre)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdExcluirNota
        '
        Me.cmdExcluirNota.Caption = "Excluir Nota"
        Me.cmdExcluirNota.Id = 47
        Me.cmdExcluirNota.Name = "cmdExcluirNota"
        Me.cmdExcluirNota.Tag = "450240080"
        '
        'cmdInutilizar
        '
        Me.cmdInutilizar.Caption = "Inutilizar Numeração"
        Me.cmdInutilizar.Id = 48
        Me.cmdInutilizar.Name = "cmdInutilizar"
        Me.cmdInutilizar.Tag = "450240090"
        '
        'cmdCartaCorrecao
        '
        Me.cmdCartaCorrecao.Caption = "Carta de Correção"
        Me.cmdCartaCorrecao.Id = 49
        Me.cmdCartaCorrecao.Name = "cmdCartaCorrecao"
        '
        'cmdComplementoICMS
        '
        Me.cmdComplementoICMS.Caption = "Complemento de ICMS"
        Me.cmdComplementoICMS.Id = 50
        Me.cmdComplementoICMS.Name = "cmdComplementoICMS"
        '
        'cmdAjusteImpostos
        '
        Me.cmdAjusteImpostos.Caption = "Ajuste de Impostos"
        Me.cmdAjusteImpostos.Id = 56
        Me.cmdAjusteImpostos.Name = "cmdAjusteImpostos"
        '
        'cmdImprimirLista
        '
        Me.cmdImprimirLista.Caption = "Imprimir Listagem"
        Me.cmdImprimirLista.Id = 57
        Me.cmdImprimirLista.Name = "cmdImprimirLista"
        Me.cmdImprimirLista.Tag = "450240070"
        '
        'cmdEditarLivre
        '
        Me.cmdEditarLivre.Caption = "Edição Livre de Valores"
        Me.cmdEditarLivre.Id = 58
        Me.cmdEditarLivre.Name = "cmdEditarLivre"
        '
        'cmdDANFE
        '
        Me.cmdDANFE.Caption = "DANFE"
        Me.cmdDANFE.Id = 51
        Me.cmdDANFE.ImageOptions.SvgImage = CType(resources.GetObject("cmdDANFE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDANFE.Name = "cmdDANFE"
        Me.cmdDANFE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdDANFE.Tag = "450240035"
        '
        'cmdProvisoria
        '
        Me.cmdProvisoria.Caption = "Nota & Provisória"
        Me.cmdProvisoria.Id = 52
        Me.cmdProvisoria.ImageOptions.SvgImage = CType(resources.GetObject("cmdProvisoria.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdProvisoria.Name = "cmdProvisoria"
        Me.cmdProvisoria.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdProvisoria.Tag = "450240045"
        '
        'cmdReemitirSEFAZ
        '
        Me.cmdReemitirSEFAZ.Caption = "Reemitir"
        Me.cmdReemitirSEFAZ.Id = 53
        Me.cmdReemitirSEFAZ.ImageOptions.SvgImage = CType(resources.GetObject("cmdReemitirSEFAZ.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReemitirSEFAZ.Name = "cmdReemitirSEFAZ"
        Me.cmdReemitirSEFAZ.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdReemitirSEFAZ.Tag = "450240050"
        '
        'cmdCancelarSEFAZ
        '
        Me.cmdCancelarSEFAZ.Caption = "Cancelar"
        Me.cmdCancelarSEFAZ.Id = 54
        Me.cmdCancelarSEFAZ.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancelarSEFAZ.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancelarSEFAZ.Name = "cmdCancelarSEFAZ"
        Me.cmdCancelarSEFAZ.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdCancelarSEFAZ.Tag = "450240060"
        '
        'cmdConsulta
        '
        Me.cmdConsulta.Caption = "Consulta"
        Me.cmdConsulta.Id = 55
        Me.cmdConsulta.ImageOptions.SvgImage = CType(resources.GetObject("cmdConsulta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConsulta.Name = "cmdConsulta"
        Me.cmdConsulta.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdEmitente
        '
        Me.cmdEmitente.Caption = "Editar Emissor"
        Me.cmdEmitente.Id = 59
        Me.cmdEmitente.ImageOptions.SvgImage = CType(resources.GetObject("cmdEmitente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEmitente.Name = "cmdEmitente"
        Me.cmdEmitente.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirDanfe
        '
        Me.cmdImprimirDanfe.Caption = "DANFE"
        Me.cmdImprimirDanfe.Id = 60
        Me.cmdImprimirDanfe.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimirDanfe.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimirDanfe.Name = "cmdImprimirDanfe"
        Me.cmdImprimirDanfe.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdCertificado
        '
        Me.cmdCertificado.Caption = "Certificado Digital"
        Me.cmdCertificado.Id = 61
        Me.cmdCertificado.ImageOptions.SvgImage = CType(resources.GetObject("cmdCertificado.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCertificado.Name = "cmdCertificado"
        Me.cmdCertificado.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSairTela
        '
        Me.cmdSairTela.Caption = "Sair"
        Me.cmdSairTela.Id = 62
        Me.cmdSairTela.ImageOptions.SvgImage = CType(resources.GetObject("cmdSairTela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSairTela.Name = "cmdSairTela"
        Me.cmdSairTela.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdINI
        '
        Me.cmdINI.Caption = "Parâmetros Gerais"
        Me.cmdINI.Id = 63
        Me.cmdINI.ImageOptions.SvgImage = CType(resources.GetObject("cmdINI.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdINI.Name = "cmdINI"
        Me.cmdINI.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdSalvar)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdEmitente)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdCertificado)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdSairTela)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'fraVelmerex
        '
        Me.fraVelmerex.Controls.Add(Me.GroupControl2)
        Me.fraVelmerex.Controls.Add(Me.GroupControl5)
        Me.fraVelmerex.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVelmerex.Location = New System.Drawing.Point(0, 0)
        Me.fraVelmerex.Name = "fraVelmerex"
        Me.fraVelmerex.Size = New System.Drawing.Size(996, 52)
        Me.fraVelmerex.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.spSerie)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(144, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(142, 48)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Série das Notas"
        '
        'spSerie
        '
        Me.spSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spSerie.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spSerie.EnterMoveNextControl = True
        Me.spSerie.Location = New System.Drawing.Point(2, 22)
        Me.spSerie.Name = "spSerie"
        Me.spSerie.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spSerie.Properties.Appearance.Options.UseFont = True
        Me.spSerie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spSerie.Properties.DisplayFormat.FormatString = "n0"
        Me.spSerie.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spSerie.Properties.EditFormat.FormatString = "n0"
        Me.spSerie.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spSerie.Properties.MaskSettings.Set("mask", "n0")
        Me.spSerie.Properties.MaxLength = 3
        Me.spSerie.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spSerie.Size = New System.Drawing.Size(138, 24)
        Me.spSerie.TabIndex = 8
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.spUltimaNota)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(142, 48)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Última Nota Emitida"
        '
        'spUltimaNota
        '
        Me.spUltimaNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spUltimaNota.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spUltimaNota.EnterMoveNextControl = True
        Me.spUltimaNota.Location = New System.Drawing.Point(2, 22)
        Me.spUltimaNota.Name = "spUltimaNota"
        Me.spUltimaNota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spUltimaNota.Properties.Appearance.Options.UseFont = True
        Me.spUltimaNota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spUltimaNota.Properties.DisplayFormat.FormatString = "n0"
        Me.spUltimaNota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spUltimaNota.Properties.EditFormat.FormatString = "n0"
        Me.spUltimaNota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spUltimaNota.Properties.MaskSettings.Set("mask", "n0")
        Me.spUltimaNota.Properties.MaxLength = 9
        Me.spUltimaNota.Properties.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.spUltimaNota.Size = New System.Drawing.Size(138, 24)
        Me.spUltimaNota.TabIndex = 6
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.txtFone)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(153, 2)
        Me.GroupControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(142, 56)
        Me.GroupControl31.TabIndex = 1
        Me.GroupControl31.Text = "Telefone com DDD"
        '
        'txtFone
        '
        Me.txtFone.EditValue = ""
        Me.txtFone.EnterMoveNextControl = True
        Me.txtFone.Location = New System.Drawing.Point(4, 26)
        Me.txtFone.Name = "txtFone"
        Me.txtFone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFone.Properties.Appearance.Options.UseFont = True
        Me.txtFone.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFone.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtFone.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtFone.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtFone.Properties.MaxLength = 20
        Me.txtFone.Size = New System.Drawing.Size(132, 24)
        Me.txtFone.TabIndex = 4
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.cmbRegime)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(151, 56)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Regime Tributário"
        '
        'cmbRegime
        '
        Me.cmbRegime.EnterMoveNextControl = True
        Me.cmbRegime.Location = New System.Drawing.Point(5, 26)
        Me.cmbRegime.Name = "cmbRegime"
        Me.cmbRegime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRegime.Properties.Appearance.Options.UseFont = True
        Me.cmbRegime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRegime.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Regime Tributário", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbRegime.Properties.DataSource = Me.NferegimeBindingSource
        Me.cmbRegime.Properties.DisplayMember = "descricao"
        Me.cmbRegime.Properties.ValueMember = "codigo"
        Me.cmbRegime.Size = New System.Drawing.Size(140, 24)
        Me.cmbRegime.TabIndex = 2
        '
        'NferegimeBindingSource
        '
        Me.NferegimeBindingSource.DataMember = "nfe_regime"
        Me.NferegimeBindingSource.DataSource = Me.DsNFE
        '
        'DsNFE
        '
        Me.DsNFE.DataSetName = "dsNFE"
        Me.DsNFE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.PanelControl3)
        Me.GroupControl6.Controls.Add(Me.PanelControl2)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(0, 127)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(998, 204)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Dados do Emissor"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 82)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(994, 120)
        Me.PanelControl3.TabIndex = 5
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.EnderecoexibeBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 2)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit4, Me.RepositoryItemMemoEdit1})
        Me.GridControl4.Size = New System.Drawing.Size(990, 116)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'EnderecoexibeBindingSource
        '
        Me.EnderecoexibeBindingSource.DataMember = "endereco_exibe"
        Me.EnderecoexibeBindingSource.DataSource = Me.DsNFE
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 30
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn17, Me.GridColumn2})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsCustomization.AllowRowSizing = True
        Me.GridView4.OptionsView.RowAutoHeight = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 80
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn18.AppearanceCell.Options.UseFont = True
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn18.AppearanceHeader.Options.UseFont = True
        Me.GridColumn18.Caption = "Razão"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn18.FieldName = "razao"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 478
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.Caption = "Endereço"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn17.FieldName = "endereco"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn17.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn17.OptionsFilter.AllowFilter = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        Me.GridColumn17.Width = 467
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Chave"
        Me.GridColumn2.FieldName = "chave"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Endereço", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl15)
        Me.PanelControl2.Controls.Add(Me.GroupControl31)
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(994, 60)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.lblCertificado)
        Me.GroupControl15.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Visualizar Dados", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl15.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl15.Location = New System.Drawing.Point(295, 2)
        Me.GroupControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(697, 56)
        Me.GroupControl15.TabIndex = 2
        Me.GroupControl15.Text = "Certificado Digital"
        '
        'lblCertificado
        '
        Me.lblCertificado.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCertificado.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCertificado.Appearance.Options.UseFont = True
        Me.lblCertificado.Appearance.Options.UseForeColor = True
        Me.lblCertificado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCertificado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCertificado.Location = New System.Drawing.Point(2, 22)
        Me.lblCertificado.Name = "lblCertificado"
        Me.lblCertificado.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCertificado.Size = New System.Drawing.Size(693, 32)
        Me.lblCertificado.TabIndex = 0
        Me.lblCertificado.Text = "Certificado não Cadastrado"
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtIDCSC)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(142, 48)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "ID do CSC"
        '
        'txtIDCSC
        '
        Me.txtIDCSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDCSC.Location = New System.Drawing.Point(2, 22)
        Me.txtIDCSC.Name = "txtIDCSC"
        Me.txtIDCSC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDCSC.Properties.Appearance.Options.UseFont = True
        Me.txtIDCSC.Properties.MaxLength = 50
        Me.txtIDCSC.Size = New System.Drawing.Size(138, 24)
        Me.txtIDCSC.TabIndex = 0
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.txtCSC)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(144, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(261, 48)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "CSC"
        '
        'txtCSC
        '
        Me.txtCSC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCSC.EditValue = ""
        Me.txtCSC.Location = New System.Drawing.Point(2, 22)
        Me.txtCSC.Name = "txtCSC"
        Me.txtCSC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCSC.Properties.Appearance.Options.UseFont = True
        Me.txtCSC.Properties.MaxLength = 50
        Me.txtCSC.Size = New System.Drawing.Size(257, 24)
        Me.txtCSC.TabIndex = 0
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.txtLinkProducao)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(405, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(589, 48)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Link QR Code Sefaz"
        '
        'txtLinkProducao
        '
        Me.txtLinkProducao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLinkProducao.EditValue = ""
        Me.txtLinkProducao.Location = New System.Drawing.Point(2, 22)
        Me.txtLinkProducao.Name = "txtLinkProducao"
        Me.txtLinkProducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLinkProducao.Properties.Appearance.Options.UseFont = True
        Me.txtLinkProducao.Properties.MaxLength = 50
        Me.txtLinkProducao.Size = New System.Drawing.Size(585, 24)
        Me.txtLinkProducao.TabIndex = 0
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl12)
        Me.PanelControl4.Controls.Add(Me.GroupControl11)
        Me.PanelControl4.Controls.Add(Me.GroupControl10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(996, 52)
        Me.PanelControl4.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 331)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(998, 339)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl35)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl34)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(996, 299)
        Me.XtraTabPage2.Text = "NFC-e"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.txtobsSAT)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(0, 196)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(996, 103)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Informações Complementares"
        '
        'txtobsSAT
        '
        Me.txtobsSAT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtobsSAT.EditValue = ""
        Me.txtobsSAT.Location = New System.Drawing.Point(2, 22)
        Me.txtobsSAT.Name = "txtobsSAT"
        Me.txtobsSAT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtobsSAT.Properties.Appearance.Options.UseFont = True
        Me.txtobsSAT.Properties.MaxLength = 500
        Me.txtobsSAT.Size = New System.Drawing.Size(992, 79)
        Me.txtobsSAT.TabIndex = 0
        '
        'GroupControl35
        '
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl35.Controls.Add(Me.GroupControl36)
        Me.GroupControl35.Controls.Add(Me.GroupControl37)
        Me.GroupControl35.Controls.Add(Me.GroupControl38)
        Me.GroupControl35.Controls.Add(Me.GroupControl39)
        Me.GroupControl35.Controls.Add(Me.GroupControl40)
        Me.GroupControl35.Controls.Add(Me.GroupControl41)
        Me.GroupControl35.Controls.Add(Me.GroupControl42)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl35.Location = New System.Drawing.Point(0, 124)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(996, 72)
        Me.GroupControl35.TabIndex = 4
        Me.GroupControl35.Text = "Entrada da Mercadoria com Substituição Tributária"
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl36.Controls.Add(Me.txtcofins_aliquotaST)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl36.Location = New System.Drawing.Point(854, 22)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(140, 48)
        Me.GroupControl36.TabIndex = 6
        Me.GroupControl36.Text = "Alíquota Cofins"
        '
        'txtcofins_aliquotaST
        '
        Me.txtcofins_aliquotaST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcofins_aliquotaST.EnterMoveNextControl = True
        Me.txtcofins_aliquotaST.Location = New System.Drawing.Point(2, 22)
        Me.txtcofins_aliquotaST.Name = "txtcofins_aliquotaST"
        Me.txtcofins_aliquotaST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcofins_aliquotaST.Properties.Appearance.Options.UseFont = True
        Me.txtcofins_aliquotaST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtcofins_aliquotaST.Properties.DisplayFormat.FormatString = "n2"
        Me.txtcofins_aliquotaST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcofins_aliquotaST.Properties.EditFormat.FormatString = "n2"
        Me.txtcofins_aliquotaST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcofins_aliquotaST.Properties.MaskSettings.Set("mask", "n2")
        Me.txtcofins_aliquotaST.Properties.MaxLength = 5
        Me.txtcofins_aliquotaST.Size = New System.Drawing.Size(136, 24)
        Me.txtcofins_aliquotaST.TabIndex = 13
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl37.Controls.Add(Me.txtcofins_cstST)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(741, 22)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(113, 48)
        Me.GroupControl37.TabIndex = 5
        Me.GroupControl37.Text = "CST Cofins"
        '
        'txtcofins_cstST
        '
        Me.txtcofins_cstST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcofins_cstST.EditValue = ""
        Me.txtcofins_cstST.EnterMoveNextControl = True
        Me.txtcofins_cstST.Location = New System.Drawing.Point(2, 22)
        Me.txtcofins_cstST.Name = "txtcofins_cstST"
        Me.txtcofins_cstST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcofins_cstST.Properties.Appearance.Options.UseFont = True
        Me.txtcofins_cstST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcofins_cstST.Properties.MaxLength = 3
        Me.txtcofins_cstST.Size = New System.Drawing.Size(109, 24)
        Me.txtcofins_cstST.TabIndex = 10
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl38.Controls.Add(Me.txtpis_aliquotaST)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(622, 22)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(119, 48)
        Me.GroupControl38.TabIndex = 4
        Me.GroupControl38.Text = "Alíquota PIS"
        '
        'txtpis_aliquotaST
        '
        Me.txtpis_aliquotaST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtpis_aliquotaST.EnterMoveNextControl = True
        Me.txtpis_aliquotaST.Location = New System.Drawing.Point(2, 22)
        Me.txtpis_aliquotaST.Name = "txtpis_aliquotaST"
        Me.txtpis_aliquotaST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpis_aliquotaST.Properties.Appearance.Options.UseFont = True
        Me.txtpis_aliquotaST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtpis_aliquotaST.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpis_aliquotaST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpis_aliquotaST.Properties.EditFormat.FormatString = "n2"
        Me.txtpis_aliquotaST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpis_aliquotaST.Properties.MaskSettings.Set("mask", "n2")
        Me.txtpis_aliquotaST.Properties.MaxLength = 5
        Me.txtpis_aliquotaST.Size = New System.Drawing.Size(115, 24)
        Me.txtpis_aliquotaST.TabIndex = 13
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.txtpis_cstST)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(515, 22)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(107, 48)
        Me.GroupControl39.TabIndex = 3
        Me.GroupControl39.Text = "CST PIS"
        '
        'txtpis_cstST
        '
        Me.txtpis_cstST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtpis_cstST.EditValue = ""
        Me.txtpis_cstST.EnterMoveNextControl = True
        Me.txtpis_cstST.Location = New System.Drawing.Point(2, 22)
        Me.txtpis_cstST.Name = "txtpis_cstST"
        Me.txtpis_cstST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpis_cstST.Properties.Appearance.Options.UseFont = True
        Me.txtpis_cstST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpis_cstST.Properties.MaxLength = 3
        Me.txtpis_cstST.Size = New System.Drawing.Size(103, 24)
        Me.txtpis_cstST.TabIndex = 10
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl40.Controls.Add(Me.txticms_aliquotaST)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl40.Location = New System.Drawing.Point(405, 22)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(110, 48)
        Me.GroupControl40.TabIndex = 2
        Me.GroupControl40.Text = "Alíquota ICMS"
        '
        'txticms_aliquotaST
        '
        Me.txticms_aliquotaST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txticms_aliquotaST.EnterMoveNextControl = True
        Me.txticms_aliquotaST.Location = New System.Drawing.Point(2, 22)
        Me.txticms_aliquotaST.Name = "txticms_aliquotaST"
        Me.txticms_aliquotaST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txticms_aliquotaST.Properties.Appearance.Options.UseFont = True
        Me.txticms_aliquotaST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txticms_aliquotaST.Properties.DisplayFormat.FormatString = "n2"
        Me.txticms_aliquotaST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txticms_aliquotaST.Properties.EditFormat.FormatString = "n2"
        Me.txticms_aliquotaST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txticms_aliquotaST.Properties.MaskSettings.Set("mask", "n2")
        Me.txticms_aliquotaST.Properties.MaxLength = 5
        Me.txticms_aliquotaST.Size = New System.Drawing.Size(106, 24)
        Me.txticms_aliquotaST.TabIndex = 13
        '
        'GroupControl41
        '
        Me.GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl41.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl41.AppearanceCaption.Options.UseFont = True
        Me.GroupControl41.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl41.Controls.Add(Me.txticms_cstST)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(303, 22)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(102, 48)
        Me.GroupControl41.TabIndex = 1
        Me.GroupControl41.Text = "CST ICMS"
        '
        'txticms_cstST
        '
        Me.txticms_cstST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txticms_cstST.EditValue = ""
        Me.txticms_cstST.EnterMoveNextControl = True
        Me.txticms_cstST.Location = New System.Drawing.Point(2, 22)
        Me.txticms_cstST.Name = "txticms_cstST"
        Me.txticms_cstST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txticms_cstST.Properties.Appearance.Options.UseFont = True
        Me.txticms_cstST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txticms_cstST.Properties.MaxLength = 3
        Me.txticms_cstST.Size = New System.Drawing.Size(98, 24)
        Me.txticms_cstST.TabIndex = 10
        '
        'GroupControl42
        '
        Me.GroupControl42.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl42.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl42.AppearanceCaption.Options.UseFont = True
        Me.GroupControl42.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl42.Controls.Add(Me.txtcfopst)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(301, 48)
        Me.GroupControl42.TabIndex = 0
        Me.GroupControl42.Text = "CFOP"
        '
        'txtcfopst
        '
        Me.txtcfopst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcfopst.EditValue = ""
        Me.txtcfopst.EnterMoveNextControl = True
        Me.txtcfopst.Location = New System.Drawing.Point(2, 22)
        Me.txtcfopst.Name = "txtcfopst"
        Me.txtcfopst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcfopst.Properties.Appearance.Options.UseFont = True
        Me.txtcfopst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcfopst.Properties.MaxLength = 10
        Me.txtcfopst.Size = New System.Drawing.Size(297, 24)
        Me.txtcfopst.TabIndex = 10
        '
        'GroupControl34
        '
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl34.Controls.Add(Me.GroupControl30)
        Me.GroupControl34.Controls.Add(Me.GroupControl1)
        Me.GroupControl34.Controls.Add(Me.GroupControl28)
        Me.GroupControl34.Controls.Add(Me.GroupControl29)
        Me.GroupControl34.Controls.Add(Me.GroupControl27)
        Me.GroupControl34.Controls.Add(Me.GroupControl26)
        Me.GroupControl34.Controls.Add(Me.GroupControl32)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl34.Location = New System.Drawing.Point(0, 52)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(996, 72)
        Me.GroupControl34.TabIndex = 3
        Me.GroupControl34.Text = "Entrada da Mercadoria Normal"
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.txtcofins_aliquota)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl30.Location = New System.Drawing.Point(854, 22)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(140, 48)
        Me.GroupControl30.TabIndex = 6
        Me.GroupControl30.Text = "Alíquota Cofins"
        '
        'txtcofins_aliquota
        '
        Me.txtcofins_aliquota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcofins_aliquota.EnterMoveNextControl = True
        Me.txtcofins_aliquota.Location = New System.Drawing.Point(2, 22)
        Me.txtcofins_aliquota.Name = "txtcofins_aliquota"
        Me.txtcofins_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcofins_aliquota.Properties.Appearance.Options.UseFont = True
        Me.txtcofins_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtcofins_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.txtcofins_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcofins_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.txtcofins_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtcofins_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.txtcofins_aliquota.Properties.MaxLength = 5
        Me.txtcofins_aliquota.Size = New System.Drawing.Size(136, 24)
        Me.txtcofins_aliquota.TabIndex = 13
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtcofins_cst)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(741, 22)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(113, 48)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "CST Cofins"
        '
        'txtcofins_cst
        '
        Me.txtcofins_cst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcofins_cst.EditValue = ""
        Me.txtcofins_cst.EnterMoveNextControl = True
        Me.txtcofins_cst.Location = New System.Drawing.Point(2, 22)
        Me.txtcofins_cst.Name = "txtcofins_cst"
        Me.txtcofins_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcofins_cst.Properties.Appearance.Options.UseFont = True
        Me.txtcofins_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcofins_cst.Properties.MaxLength = 3
        Me.txtcofins_cst.Size = New System.Drawing.Size(109, 24)
        Me.txtcofins_cst.TabIndex = 10
        '
        'GroupControl28
        '
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl28.Controls.Add(Me.txtpis_aliquota)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl28.Location = New System.Drawing.Point(622, 22)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(119, 48)
        Me.GroupControl28.TabIndex = 4
        Me.GroupControl28.Text = "Alíquota PIS"
        '
        'txtpis_aliquota
        '
        Me.txtpis_aliquota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtpis_aliquota.EnterMoveNextControl = True
        Me.txtpis_aliquota.Location = New System.Drawing.Point(2, 22)
        Me.txtpis_aliquota.Name = "txtpis_aliquota"
        Me.txtpis_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpis_aliquota.Properties.Appearance.Options.UseFont = True
        Me.txtpis_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtpis_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.txtpis_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpis_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.txtpis_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtpis_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.txtpis_aliquota.Properties.MaxLength = 5
        Me.txtpis_aliquota.Size = New System.Drawing.Size(115, 24)
        Me.txtpis_aliquota.TabIndex = 13
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl29.Controls.Add(Me.txtpis_cst)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(515, 22)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(107, 48)
        Me.GroupControl29.TabIndex = 3
        Me.GroupControl29.Text = "CST PIS"
        '
        'txtpis_cst
        '
        Me.txtpis_cst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtpis_cst.EditValue = ""
        Me.txtpis_cst.EnterMoveNextControl = True
        Me.txtpis_cst.Location = New System.Drawing.Point(2, 22)
        Me.txtpis_cst.Name = "txtpis_cst"
        Me.txtpis_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpis_cst.Properties.Appearance.Options.UseFont = True
        Me.txtpis_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpis_cst.Properties.MaxLength = 3
        Me.txtpis_cst.Size = New System.Drawing.Size(103, 24)
        Me.txtpis_cst.TabIndex = 10
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl27.Controls.Add(Me.txticms_aliquota)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl27.Location = New System.Drawing.Point(405, 22)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(110, 48)
        Me.GroupControl27.TabIndex = 2
        Me.GroupControl27.Text = "Alíquota ICMS"
        '
        'txticms_aliquota
        '
        Me.txticms_aliquota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txticms_aliquota.EnterMoveNextControl = True
        Me.txticms_aliquota.Location = New System.Drawing.Point(2, 22)
        Me.txticms_aliquota.Name = "txticms_aliquota"
        Me.txticms_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txticms_aliquota.Properties.Appearance.Options.UseFont = True
        Me.txticms_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txticms_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.txticms_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txticms_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.txticms_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txticms_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.txticms_aliquota.Properties.MaxLength = 5
        Me.txticms_aliquota.Size = New System.Drawing.Size(106, 24)
        Me.txticms_aliquota.TabIndex = 13
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl26.Controls.Add(Me.txticms_cst)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl26.Location = New System.Drawing.Point(303, 22)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(102, 48)
        Me.GroupControl26.TabIndex = 1
        Me.GroupControl26.Text = "CST ICMS"
        '
        'txticms_cst
        '
        Me.txticms_cst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txticms_cst.EditValue = ""
        Me.txticms_cst.EnterMoveNextControl = True
        Me.txticms_cst.Location = New System.Drawing.Point(2, 22)
        Me.txticms_cst.Name = "txticms_cst"
        Me.txticms_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txticms_cst.Properties.Appearance.Options.UseFont = True
        Me.txticms_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txticms_cst.Properties.MaxLength = 3
        Me.txticms_cst.Size = New System.Drawing.Size(98, 24)
        Me.txticms_cst.TabIndex = 10
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.txtcfop)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(301, 48)
        Me.GroupControl32.TabIndex = 0
        Me.GroupControl32.Text = "CFOP"
        '
        'txtcfop
        '
        Me.txtcfop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtcfop.EditValue = ""
        Me.txtcfop.EnterMoveNextControl = True
        Me.txtcfop.Location = New System.Drawing.Point(2, 22)
        Me.txtcfop.Name = "txtcfop"
        Me.txtcfop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcfop.Properties.Appearance.Options.UseFont = True
        Me.txtcfop.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcfop.Properties.MaxLength = 10
        Me.txtcfop.Size = New System.Drawing.Size(297, 24)
        Me.txtcfop.TabIndex = 10
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.fraVelmerex)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(996, 299)
        Me.XtraTabPage1.Text = "NF-e"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.fraVelmerex2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(996, 299)
        Me.XtraTabPage3.Text = "Emissor Detalhado"
        '
        'fraVelmerex2
        '
        Me.fraVelmerex2.Controls.Add(Me.SimpleButton2)
        Me.fraVelmerex2.Controls.Add(Me.SimpleButton1)
        Me.fraVelmerex2.Controls.Add(Me.GridControl1)
        Me.fraVelmerex2.Controls.Add(Me.cmdLimpar)
        Me.fraVelmerex2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraVelmerex2.Location = New System.Drawing.Point(0, 0)
        Me.fraVelmerex2.Name = "fraVelmerex2"
        Me.fraVelmerex2.Size = New System.Drawing.Size(996, 299)
        Me.fraVelmerex2.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(527, 5)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(115, 70)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Carregar Caixas Utilizando Licenças"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(446, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 70)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Carregar Caixas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.NfeemissordetalhadoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(438, 295)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'NfeemissordetalhadoBindingSource
        '
        Me.NfeemissordetalhadoBindingSource.DataMember = "nfe_emissordetalhado"
        Me.NfeemissordetalhadoBindingSource.DataSource = Me.DsNFE
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colestacao, Me.colcod_lojaesquema})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colestacao
        '
        Me.colestacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestacao.AppearanceCell.Options.UseFont = True
        Me.colestacao.AppearanceCell.Options.UseTextOptions = True
        Me.colestacao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestacao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestacao.AppearanceHeader.Options.UseFont = True
        Me.colestacao.AppearanceHeader.Options.UseTextOptions = True
        Me.colestacao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestacao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestacao.Caption = "Caixa"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.OptionsColumn.AllowEdit = False
        Me.colestacao.OptionsColumn.AllowFocus = False
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 0
        '
        'colcod_lojaesquema
        '
        Me.colcod_lojaesquema.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojaesquema.AppearanceCell.Options.UseFont = True
        Me.colcod_lojaesquema.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_lojaesquema.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojaesquema.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojaesquema.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_lojaesquema.AppearanceHeader.Options.UseFont = True
        Me.colcod_lojaesquema.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_lojaesquema.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_lojaesquema.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_lojaesquema.Caption = "Emissor"
        Me.colcod_lojaesquema.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_lojaesquema.FieldName = "cod_lojaesquema"
        Me.colcod_lojaesquema.Name = "colcod_lojaesquema"
        Me.colcod_lojaesquema.Visible = True
        Me.colcod_lojaesquema.VisibleIndex = 1
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "-"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdLimpar
        '
        Me.cmdLimpar.Appearance.Options.UseTextOptions = True
        Me.cmdLimpar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLimpar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdLimpar.ImageOptions.SvgImage = CType(resources.GetObject("cmdLimpar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLimpar.Location = New System.Drawing.Point(446, 81)
        Me.cmdLimpar.Name = "cmdLimpar"
        Me.cmdLimpar.Size = New System.Drawing.Size(75, 70)
        Me.cmdLimpar.TabIndex = 1
        Me.cmdLimpar.Text = "Limpar Configuração"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage4.Controls.Add(Me.fraBase)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(996, 299)
        Me.XtraTabPage4.Text = ".INI"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.txtCompleto)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(507, 299)
        Me.GroupControl9.TabIndex = 78
        Me.GroupControl9.Text = "Em Uso"
        '
        'txtCompleto
        '
        Me.txtCompleto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompleto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompleto.Location = New System.Drawing.Point(2, 22)
        Me.txtCompleto.Name = "txtCompleto"
        Me.txtCompleto.Size = New System.Drawing.Size(503, 275)
        Me.txtCompleto.TabIndex = 77
        Me.txtCompleto.Text = ""
        '
        'fraBase
        '
        Me.fraBase.Controls.Add(Me.txtBase)
        Me.fraBase.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Atualizar Base", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraBase.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraBase.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraBase.Location = New System.Drawing.Point(507, 0)
        Me.fraBase.Name = "fraBase"
        Me.fraBase.Size = New System.Drawing.Size(489, 299)
        Me.fraBase.TabIndex = 79
        Me.fraBase.Text = "Base Limpa"
        '
        'txtBase
        '
        Me.txtBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBase.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBase.Location = New System.Drawing.Point(2, 22)
        Me.txtBase.Name = "txtBase"
        Me.txtBase.Size = New System.Drawing.Size(485, 275)
        Me.txtBase.TabIndex = 78
        Me.txtBase.Text = resources.GetString("txtBase.Text")
        '
        'frmNFE_emissornovo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFE_emissornovo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Emissor NF-e/NFC-e"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerex.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.spSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.spUltimaNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.cmbRegime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NferegimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnderecoexibeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtIDCSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtCSC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtLinkProducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtobsSAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.txtcofins_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.txtcofins_cstST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.txtpis_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.txtpis_cstST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.txticms_aliquotaST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.txticms_cstST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.txtcfopst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.txtcofins_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtcofins_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.txtpis_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.txtpis_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.txticms_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txticms_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.txtcfop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.fraVelmerex2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerex2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfeemissordetalhadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.fraBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBase.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
