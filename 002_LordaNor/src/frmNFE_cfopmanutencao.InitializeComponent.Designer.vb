Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optDevolucao = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spCFOP = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optMovimento = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNatureza = New DevExpress.XtraEditors.TextEdit()
        Me.optICMSTabelaSimples = New DevExpress.XtraEditors.RadioGroup()
        Me.optBaseSimplesICMS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.optICMSTabelaNormal = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseNormalICMS = New DevExpress.XtraEditors.RadioGroup()
        Me.icms_s_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.icms_s_cst = New DevExpress.XtraEditors.TextEdit()
        Me.icms_s_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl84 = New DevExpress.XtraEditors.GroupControl()
        Me.txtN_cBenef = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_n_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_n_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_n_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.optBaseSimplesIPI = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseNormalIPI = New DevExpress.XtraEditors.RadioGroup()
        Me.ipi_s_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.ipi_s_cst = New DevExpress.XtraEditors.TextEdit()
        Me.ipi_s_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_n_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_n_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_n_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.optBaseSimplesCOFINS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseNormalCOFINS = New DevExpress.XtraEditors.RadioGroup()
        Me.cofins_s_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.cofins_s_cst = New DevExpress.XtraEditors.TextEdit()
        Me.cofins_s_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl46 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_n_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_n_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_n_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.optBaseSimplesPIS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseNormalPIS = New DevExpress.XtraEditors.RadioGroup()
        Me.pis_s_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.pis_s_cst = New DevExpress.XtraEditors.TextEdit()
        Me.pis_s_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_n_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_n_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_n_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbFinalidade = New DevExpress.XtraEditors.LookUpEdit()
        Me.NfefinalidadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFE = New LordaNor.dsNFE()
        Me.GroupControl53 = New DevExpress.XtraEditors.GroupControl()
        Me.optReduzPISCOFINS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.optPermiteICMSZero = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl58 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl59 = New DevExpress.XtraEditors.GroupControl()
        Me.optIBPTSimples = New DevExpress.XtraEditors.RadioGroup()
        Me.txtObs4Simples = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs3Simples = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs2Simples = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs1Simples = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl56 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl57 = New DevExpress.XtraEditors.GroupControl()
        Me.optIBPTNormal = New DevExpress.XtraEditors.RadioGroup()
        Me.txtObs4Normal = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs3Normal = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs2Normal = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs1Normal = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl85 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl86 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl87 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl88 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl89 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl90 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl91 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl92 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl93 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl94 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl95 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl96 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl97 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl98 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl99 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl100 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl101 = New DevExpress.XtraEditors.GroupControl()
        Me.txtS_cBenef = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl102 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl103 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl104 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl105 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl106 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl4 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl107 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl108 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseSubCOFINS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl109 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_sub_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl110 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_sub_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl111 = New DevExpress.XtraEditors.GroupControl()
        Me.cofins_sub_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl112 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl113 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseSubPIS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl114 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_sub_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl115 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_sub_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl116 = New DevExpress.XtraEditors.GroupControl()
        Me.pis_sub_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl117 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl118 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseSubIPI = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl119 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_sub_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl120 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_sub_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl121 = New DevExpress.XtraEditors.GroupControl()
        Me.ipi_sub_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl122 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl123 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSub_cBenef = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl124 = New DevExpress.XtraEditors.GroupControl()
        Me.optICMSTabelaSub = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl125 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaseSubICMS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl126 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_sub_cstreducao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl127 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_sub_cst = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl128 = New DevExpress.XtraEditors.GroupControl()
        Me.icms_sub_aliquota = New DevExpress.XtraEditors.CalcEdit()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.optIBPTSub = New DevExpress.XtraEditors.RadioGroup()
        Me.txtObs4Sub = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs3Sub = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs2Sub = New DevExpress.XtraEditors.TextEdit()
        Me.txtObs1Sub = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl80 = New DevExpress.XtraEditors.GroupControl()
        Me.calaliquotaCBS = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl79 = New DevExpress.XtraEditors.GroupControl()
        Me.calaliquotaIBS = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIBSCBS_ClassTrib = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl81 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIBSCBS_CST = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl83 = New DevExpress.XtraEditors.GroupControl()
        Me.optexibir_IBSCBS = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl82 = New DevExpress.XtraEditors.GroupControl()
        Me.optexibir_CSTReforma = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.optN_excluirbasePisCofins = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.optS_excluirbasePisCofins = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.optSub_excluirbasePisCofins = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optDevolucao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spCFOP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optMovimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtNatureza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optICMSTabelaSimples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBaseSimplesICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.optICMSTabelaNormal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.optBaseNormalICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icms_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icms_s_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icms_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl84, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl84.SuspendLayout()
        CType(Me.txtN_cBenef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.icms_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.icms_n_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.icms_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBaseSimplesIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.optBaseNormalIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ipi_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ipi_s_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ipi_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.ipi_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.ipi_n_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.ipi_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBaseSimplesCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.optBaseNormalCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cofins_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cofins_s_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cofins_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.cofins_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.cofins_n_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.cofins_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBaseSimplesPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.optBaseNormalPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pis_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pis_s_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pis_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.pis_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.pis_n_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.pis_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.cmbFinalidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfefinalidadeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl53.SuspendLayout()
        CType(Me.optReduzPISCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.optPermiteICMSZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl58.SuspendLayout()
        CType(Me.GroupControl59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl59.SuspendLayout()
        CType(Me.optIBPTSimples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs4Simples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs3Simples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs2Simples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs1Simples.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl56.SuspendLayout()
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl57.SuspendLayout()
        CType(Me.optIBPTNormal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs4Normal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs3Normal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs2Normal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs1Normal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GroupControl85, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl85.SuspendLayout()
        CType(Me.GroupControl86, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl86.SuspendLayout()
        CType(Me.GroupControl87, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl87.SuspendLayout()
        CType(Me.GroupControl88, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl88.SuspendLayout()
        CType(Me.GroupControl89, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl89.SuspendLayout()
        CType(Me.GroupControl90, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl90.SuspendLayout()
        CType(Me.GroupControl91, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl91.SuspendLayout()
        CType(Me.GroupControl92, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl92.SuspendLayout()
        CType(Me.GroupControl93, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl93.SuspendLayout()
        CType(Me.GroupControl94, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl94.SuspendLayout()
        CType(Me.GroupControl95, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl95.SuspendLayout()
        CType(Me.GroupControl96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl96.SuspendLayout()
        CType(Me.GroupControl97, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl97.SuspendLayout()
        CType(Me.GroupControl98, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl98.SuspendLayout()
        CType(Me.GroupControl99, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl99.SuspendLayout()
        CType(Me.GroupControl100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl100.SuspendLayout()
        CType(Me.GroupControl101, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl101.SuspendLayout()
        CType(Me.txtS_cBenef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl102, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl102.SuspendLayout()
        CType(Me.GroupControl103, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl103.SuspendLayout()
        CType(Me.GroupControl104, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl104.SuspendLayout()
        CType(Me.GroupControl105, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl105.SuspendLayout()
        CType(Me.GroupControl106, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl106.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl4.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.GroupControl107, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl107.SuspendLayout()
        CType(Me.GroupControl108, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl108.SuspendLayout()
        CType(Me.optBaseSubCOFINS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl109, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl109.SuspendLayout()
        CType(Me.cofins_sub_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl110.SuspendLayout()
        CType(Me.cofins_sub_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl111, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl111.SuspendLayout()
        CType(Me.cofins_sub_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl112, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl112.SuspendLayout()
        CType(Me.GroupControl113, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl113.SuspendLayout()
        CType(Me.optBaseSubPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl114, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl114.SuspendLayout()
        CType(Me.pis_sub_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl115.SuspendLayout()
        CType(Me.pis_sub_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl116, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl116.SuspendLayout()
        CType(Me.pis_sub_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl117, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl117.SuspendLayout()
        CType(Me.GroupControl118, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl118.SuspendLayout()
        CType(Me.optBaseSubIPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl119, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl119.SuspendLayout()
        CType(Me.ipi_sub_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl120, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl120.SuspendLayout()
        CType(Me.ipi_sub_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl121, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl121.SuspendLayout()
        CType(Me.ipi_sub_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl122, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl122.SuspendLayout()
        CType(Me.GroupControl123, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl123.SuspendLayout()
        CType(Me.txtSub_cBenef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl124.SuspendLayout()
        CType(Me.optICMSTabelaSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl125.SuspendLayout()
        CType(Me.optBaseSubICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl126, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl126.SuspendLayout()
        CType(Me.icms_sub_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl127, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl127.SuspendLayout()
        CType(Me.icms_sub_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl128, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl128.SuspendLayout()
        CType(Me.icms_sub_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.optIBPTSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs4Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs3Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs2Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs1Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl80.SuspendLayout()
        CType(Me.calaliquotaCBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl79.SuspendLayout()
        CType(Me.calaliquotaIBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.txtIBSCBS_ClassTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl81.SuspendLayout()
        CType(Me.txtIBSCBS_CST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.GroupControl83, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl83.SuspendLayout()
        CType(Me.optexibir_IBSCBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl82, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl82.SuspendLayout()
        CType(Me.optexibir_CSTReforma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.optN_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.optS_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.optSub_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl31)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(898, 56)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optDevolucao)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(695, 2)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(201, 52)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Necessário Chave Referência"
        '
        'optDevolucao
        '
        Me.optDevolucao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDevolucao.EnterMoveNextControl = True
        Me.optDevolucao.Location = New System.Drawing.Point(2, 22)
        Me.optDevolucao.Name = "optDevolucao"
        Me.optDevolucao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDevolucao.Properties.Appearance.Options.UseFont = True
        Me.optDevolucao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optDevolucao.Size = New System.Drawing.Size(197, 28)
        Me.optDevolucao.TabIndex = 8
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.txtDescricao)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(126, 2)
        Me.GroupControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(569, 52)
        Me.GroupControl31.TabIndex = 1
        Me.GroupControl31.Text = "Descrição"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.EditValue = ""
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(2, 22)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescricao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtDescricao.Properties.MaxLength = 40
        Me.txtDescricao.Size = New System.Drawing.Size(565, 26)
        Me.txtDescricao.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.spCFOP)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(124, 52)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Código da CFOP"
        '
        'spCFOP
        '
        Me.spCFOP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spCFOP.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spCFOP.EnterMoveNextControl = True
        Me.spCFOP.Location = New System.Drawing.Point(2, 22)
        Me.spCFOP.Name = "spCFOP"
        Me.spCFOP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spCFOP.Properties.Appearance.Options.UseFont = True
        Me.spCFOP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.spCFOP.Properties.DisplayFormat.FormatString = "n0"
        Me.spCFOP.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spCFOP.Properties.EditFormat.FormatString = "n0"
        Me.spCFOP.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spCFOP.Properties.MaskSettings.Set("mask", "n0")
        Me.spCFOP.Properties.MaxLength = 4
        Me.spCFOP.Size = New System.Drawing.Size(120, 26)
        Me.spCFOP.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optMovimento)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(491, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 51)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Tipo de Movimento"
        '
        'optMovimento
        '
        Me.optMovimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optMovimento.EnterMoveNextControl = True
        Me.optMovimento.Location = New System.Drawing.Point(2, 22)
        Me.optMovimento.Name = "optMovimento"
        Me.optMovimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMovimento.Properties.Appearance.Options.UseFont = True
        Me.optMovimento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Saída"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Entrada")})
        Me.optMovimento.Size = New System.Drawing.Size(200, 27)
        Me.optMovimento.TabIndex = 6
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.txtNatureza)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(489, 51)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Natureza da Operação"
        '
        'txtNatureza
        '
        Me.txtNatureza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNatureza.EditValue = ""
        Me.txtNatureza.EnterMoveNextControl = True
        Me.txtNatureza.Location = New System.Drawing.Point(2, 22)
        Me.txtNatureza.Name = "txtNatureza"
        Me.txtNatureza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNatureza.Properties.Appearance.Options.UseFont = True
        Me.txtNatureza.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNatureza.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtNatureza.Properties.MaxLength = 60
        Me.txtNatureza.Size = New System.Drawing.Size(485, 26)
        Me.txtNatureza.TabIndex = 10
        '
        'optICMSTabelaSimples
        '
        Me.optICMSTabelaSimples.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optICMSTabelaSimples.EnterMoveNextControl = True
        Me.optICMSTabelaSimples.Location = New System.Drawing.Point(2, 22)
        Me.optICMSTabelaSimples.Name = "optICMSTabelaSimples"
        Me.optICMSTabelaSimples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optICMSTabelaSimples.Properties.Appearance.Options.UseFont = True
        Me.optICMSTabelaSimples.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optICMSTabelaSimples.Size = New System.Drawing.Size(142, 32)
        Me.optICMSTabelaSimples.TabIndex = 8
        '
        'optBaseSimplesICMS
        '
        Me.optBaseSimplesICMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseSimplesICMS.EnterMoveNextControl = True
        Me.optBaseSimplesICMS.Location = New System.Drawing.Point(2, 22)
        Me.optBaseSimplesICMS.Name = "optBaseSimplesICMS"
        Me.optBaseSimplesICMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseSimplesICMS.Properties.Appearance.Options.UseFont = True
        Me.optBaseSimplesICMS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        Me.optBaseSimplesICMS.Size = New System.Drawing.Size(270, 32)
        Me.optBaseSimplesICMS.TabIndex = 8
        '
        'GroupControl42
        '
        Me.GroupControl42.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl42.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl42.AppearanceCaption.Options.UseFont = True
        Me.GroupControl42.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl42.Controls.Add(Me.optICMSTabelaNormal)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(576, 22)
        Me.GroupControl42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(146, 56)
        Me.GroupControl42.TabIndex = 2
        Me.GroupControl42.Text = "Usar Tabela do ICMS"
        '
        'optICMSTabelaNormal
        '
        Me.optICMSTabelaNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optICMSTabelaNormal.EnterMoveNextControl = True
        Me.optICMSTabelaNormal.Location = New System.Drawing.Point(2, 22)
        Me.optICMSTabelaNormal.Name = "optICMSTabelaNormal"
        Me.optICMSTabelaNormal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optICMSTabelaNormal.Properties.Appearance.Options.UseFont = True
        Me.optICMSTabelaNormal.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optICMSTabelaNormal.Size = New System.Drawing.Size(142, 32)
        Me.optICMSTabelaNormal.TabIndex = 8
        '
        'GroupControl34
        '
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl34.Controls.Add(Me.optBaseNormalICMS)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(274, 56)
        Me.GroupControl34.TabIndex = 1
        Me.GroupControl34.Text = "Base de Cálculo"
        '
        'optBaseNormalICMS
        '
        Me.optBaseNormalICMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseNormalICMS.EnterMoveNextControl = True
        Me.optBaseNormalICMS.Location = New System.Drawing.Point(2, 22)
        Me.optBaseNormalICMS.Name = "optBaseNormalICMS"
        Me.optBaseNormalICMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseNormalICMS.Properties.Appearance.Options.UseFont = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
