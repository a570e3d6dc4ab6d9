Partial Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado no Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_Parametros))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib08 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib07 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib06 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib05 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib04 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib03 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib02 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAtrib01 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_imagem = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_caminho = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.optCompactar = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_senha = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_usuario = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_host = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.txtGarantia = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.spGarantia = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.spPeso = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.spAltura = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.spLargura = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.spComprimento = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.optconverter_kg = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl45 = New DevExpress.XtraEditors.GroupControl()
        Me.optigualarprecos = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.optPadraoDescricao = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.optSkuAntigo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.optMargemDiferenciada = New DevExpress.XtraEditors.RadioGroup()
        Me.spMargemDiferenciada = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.spManuseio = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.optmotivorecusa = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.optlojarecusatransferencia = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.optexibirvalordanfe = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.optLojaEmiteNFe = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.opttipoitemnfe = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.optverpdf = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbFormaPagto = New DevExpress.XtraEditors.LookUpEdit()
        Me.VendapagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New LordaNor.dsVenda()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPForast = New DevExpress.XtraEditors.LookUpEdit()
        Me.NfecfopBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFE = New LordaNor.dsNFE()
        Me.GroupControl56 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPDentrost = New DevExpress.XtraEditors.LookUpEdit()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl46 = New DevExpress.XtraEditors.GroupControl()
        Me.optitemdanfeetiqueta = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPForaE = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPDentroE = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPFora = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCFOPDentro = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraExclusivoVelmerex = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.optFonteEtiquetaPostagem = New DevExpress.XtraEditors.RadioGroup()
        Me.fraHUB = New DevExpress.XtraEditors.GroupControl()
        Me.opthub_integracao = New DevExpress.XtraEditors.RadioGroup()
        Me.fraSistemaMarketplace = New DevExpress.XtraEditors.GroupControl()
        Me.optmp_avancado = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.optdataregistrovenda = New DevExpress.XtraEditors.RadioGroup()
        Me.fraConsistencia = New DevExpress.XtraEditors.GroupControl()
        Me.optconsistenciapedidovenda = New DevExpress.XtraEditors.RadioGroup()
        Me.fraTolerancia = New DevExpress.XtraEditors.GroupControl()
        Me.calpercentualdivergencia = New DevExpress.XtraEditors.CalcEdit()
        Me.fraVelmerex = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPastasFTP = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTesteLink = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.optcarregarINVOICED = New DevExpress.XtraEditors.RadioGroup()
        Me.fraEntregaInformada = New DevExpress.XtraEditors.GroupControl()
        Me.optcarregarSI = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipoSincronizacao = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAPISecret = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAPIUser = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.txtClientScret = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.txtClientID = New DevExpress.XtraEditors.TextEdit()
        Me.ComputadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtAtrib08.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtAtrib07.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtAtrib06.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtAtrib05.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtAtrib04.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtAtrib03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtAtrib02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtAtrib01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtFTP_imagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtFTP_caminho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.optCompactar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtFTP_senha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtFTP_usuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtFTP_host.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.txtGarantia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.spGarantia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.spPeso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.spAltura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.spLargura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.spComprimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.optconverter_kg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.optigualarprecos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.optPadraoDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.optSkuAntigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.optMargemDiferenciada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spMargemDiferenciada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.spManuseio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        CType(Me.optmotivorecusa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.optlojarecusatransferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.optexibirvalordanfe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.optLojaEmiteNFe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.opttipoitemnfe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.optverpdf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.cmbFormaPagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.cmbCFOPForast.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfecfopBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl56.SuspendLayout()
        CType(Me.cmbCFOPDentrost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.optitemdanfeetiqueta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.cmbCFOPForaE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.cmbCFOPDentroE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.cmbCFOPFora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.cmbCFOPDentro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.fraExclusivoVelmerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExclusivoVelmerex.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.optFonteEtiquetaPostagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraHUB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraHUB.SuspendLayout()
        CType(Me.opthub_integracao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraSistemaMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSistemaMarketplace.SuspendLayout()
        CType(Me.optmp_avancado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.optdataregistrovenda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConsistencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConsistencia.SuspendLayout()
        CType(Me.optconsistenciapedidovenda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTolerancia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTolerancia.SuspendLayout()
        CType(Me.calpercentualdivergencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerex.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.txtTesteLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.optcarregarINVOICED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEntregaInformada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEntregaInformada.SuspendLayout()
        CType(Me.optcarregarSI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.optTipoSincronizacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txtAPISecret.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.txtAPIUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.txtClientScret.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.txtClientID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSalvar, Me.navCancelar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 101
        Me.NavBarControl1.Size = New System.Drawing.Size(101, 661)
        Me.NavBarControl1.TabIndex = 22
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl7.Controls.Add(Me.PanelControl2)
        Me.GroupControl7.Controls.Add(Me.PanelControl6)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(0, 240)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(881, 125)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Atributos"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 73)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(877, 51)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl5.Controls.Add(Me.txtAtrib08)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(485, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Atributo 08"
        '
        'txtAtrib08
        '
        Me.txtAtrib08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib08.EditValue = ""
        Me.txtAtrib08.EnterMoveNextControl = True
        Me.txtAtrib08.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib08.Name = "txtAtrib08"
        Me.txtAtrib08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib08.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib08.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib08.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib08.Properties.MaxLength = 20
        Me.txtAtrib08.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib08.TabIndex = 4
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl6.Controls.Add(Me.txtAtrib07)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Atributo 07"
        '
        'txtAtrib07
        '
        Me.txtAtrib07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib07.EditValue = ""
        Me.txtAtrib07.EnterMoveNextControl = True
        Me.txtAtrib07.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib07.Name = "txtAtrib07"
        Me.txtAtrib07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib07.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib07.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib07.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib07.Properties.MaxLength = 20
        Me.txtAtrib07.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib07.TabIndex = 4
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl8.Controls.Add(Me.txtAtrib06)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(163, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Atributo 06"
        '
        'txtAtrib06
        '
        Me.txtAtrib06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib06.EditValue = ""
        Me.txtAtrib06.EnterMoveNextControl = True
        Me.txtAtrib06.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib06.Name = "txtAtrib06"
        Me.txtAtrib06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib06.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib06.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib06.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib06.Properties.MaxLength = 20
        Me.txtAtrib06.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib06.TabIndex = 4
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl9.Controls.Add(Me.txtAtrib05)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "Atributo 05"
        '
        'txtAtrib05
        '
        Me.txtAtrib05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib05.EditValue = ""
        Me.txtAtrib05.EnterMoveNextControl = True
        Me.txtAtrib05.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib05.Name = "txtAtrib05"
        Me.txtAtrib05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib05.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib05.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib05.Properties.MaxLength = 20
        Me.txtAtrib05.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib05.TabIndex = 4
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl4)
        Me.PanelControl6.Controls.Add(Me.GroupControl3)
        Me.PanelControl6.Controls.Add(Me.GroupControl2)
        Me.PanelControl6.Controls.Add(Me.GroupControl1)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(877, 51)
        Me.PanelControl6.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl4.Controls.Add(Me.txtAtrib04)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(485, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Atributo 04"
        '
        'txtAtrib04
        '
        Me.txtAtrib04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib04.EditValue = ""
        Me.txtAtrib04.EnterMoveNextControl = True
        Me.txtAtrib04.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib04.Name = "txtAtrib04"
        Me.txtAtrib04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib04.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib04.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib04.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib04.Properties.MaxLength = 20
        Me.txtAtrib04.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib04.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl3.Controls.Add(Me.txtAtrib03)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Atributo 03"
        '
        'txtAtrib03
        '
        Me.txtAtrib03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib03.EditValue = ""
        Me.txtAtrib03.EnterMoveNextControl = True
        Me.txtAtrib03.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib03.Name = "txtAtrib03"
        Me.txtAtrib03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib03.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib03.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib03.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib03.Properties.MaxLength = 20
        Me.txtAtrib03.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib03.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.txtAtrib02)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(163, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Atributo 02"
        '
        'txtAtrib02
        '
        Me.txtAtrib02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib02.EditValue = ""
        Me.txtAtrib02.EnterMoveNextControl = True
        Me.txtAtrib02.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib02.Name = "txtAtrib02"
        Me.txtAtrib02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib02.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib02.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib02.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib02.Properties.MaxLength = 20
        Me.txtAtrib02.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib02.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.txtAtrib01)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(161, 47)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Atributo 01"
        '
        'txtAtrib01
        '
        Me.txtAtrib01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAtrib01.EditValue = ""
        Me.txtAtrib01.EnterMoveNextControl = True
        Me.txtAtrib01.Location = New System.Drawing.Point(2, 22)
        Me.txtAtrib01.Name = "txtAtrib01"
        Me.txtAtrib01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtrib01.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAtrib01.Properties.Appearance.Options.UseFont = True
        Me.txtAtrib01.Properties.Appearance.Options.UseForeColor = True
        Me.txtAtrib01.Properties.MaxLength = 20
        Me.txtAtrib01.Size = New System.Drawing.Size(157, 24)
        Me.txtAtrib01.TabIndex = 4
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl10.Controls.Add(Me.GroupControl15)
        Me.GroupControl10.Controls.Add(Me.PanelControl3)
        Me.GroupControl10.Controls.Add(Me.PanelControl1)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(881, 180)
        Me.GroupControl10.TabIndex = 2
        Me.GroupControl10.Text = "Configurações de FTP - Imagens"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl15.Controls.Add(Me.txtFTP_imagem)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(2, 126)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(877, 50)
        Me.GroupControl15.TabIndex = 2
        Me.GroupControl15.Text = "Caminho Imagem"
        '
        'txtFTP_imagem
        '
        Me.txtFTP_imagem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_imagem.EditValue = ""
        Me.txtFTP_imagem.EnterMoveNextControl = True
        Me.txtFTP_imagem.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_imagem.Name = "txtFTP_imagem"
        Me.txtFTP_imagem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_imagem.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_imagem.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_imagem.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_imagem.Properties.MaxLength = 200
        Me.txtFTP_imagem.Size = New System.Drawing.Size(873, 24)
        Me.txtFTP_imagem.TabIndex = 4
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Controls.Add(Me.GroupControl16)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 73)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(877, 53)
        Me.PanelControl3.TabIndex = 1
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl11.Controls.Add(Me.txtFTP_caminho)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(678, 49)
        Me.GroupControl11.TabIndex = 0
        Me.GroupControl11.Text = "Caminho Pasta FTP"
        '
        'txtFTP_caminho
        '
        Me.txtFTP_caminho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_caminho.EditValue = ""
        Me.txtFTP_caminho.EnterMoveNextControl = True
        Me.txtFTP_caminho.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_caminho.Name = "txtFTP_caminho"
        Me.txtFTP_caminho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_caminho.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_caminho.Properties.Appearance.Options.UseFont = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
