Partial Class frmOutrosParametros
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOutrosParametros))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPrefixoParcelamento = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.optMargemModeloCor = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.spMargemRecebimento = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.optAlteracaoPrecoFechaCaixa = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.optImpComprovanteFunc = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optEstoque = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.optRestricao = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optPontos = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optBaixaRetroativa = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.spMaximo = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spMinimo = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.optAlteraPrecoAuto = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.optDescontoValeAutomaticoPromo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.calDescontoValeAutomatico = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.spExtensaoVale = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.spParcelasVale = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.spDiaVale = New DevExpress.XtraEditors.SpinEdit()
        Me.spTamanhoMotivo = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl57 = New DevExpress.XtraEditors.GroupControl()
        Me.optTransfCaixaMesmoDia = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl54 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.caldiascupomtroca = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.optClienteTroca = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.optBuscaClienteNome = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl55 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.spqtddiasmovimentocaixa = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl46 = New DevExpress.XtraEditors.GroupControl()
        Me.optexibirfotopdv = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl()
        Me.spQtdDiasRelatorio = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.optImpressaoGerencial = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.spTamanhoMotivoVendaEx = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.optAlteraPrecoTroca = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.optOrdemImpressaoCupom = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.optUsarCodigoEAN = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipoExportarGrid = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.optDescricaoExtrato = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl45 = New DevExpress.XtraEditors.GroupControl()
        Me.optDescricaoItemNFE = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.spAlertaTransferenciaDias = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipoTransferenciaAuto = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl53 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.optcustomediaponderada = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.optLancaPagarConciliacao = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.optrecebimentocompleto = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.opttiporecebimentocompra = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl56 = New DevExpress.XtraEditors.GroupControl()
        Me.optpedcompra_usarultimocusto = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.optStatusInicialPedCompra = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObsSacolaCliente = New System.Windows.Forms.RichTextBox()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObsPedidoVenda = New System.Windows.Forms.RichTextBox()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraVelmerex = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTesteLink = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraFTP = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_imagem = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_caminho = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.optCompactar = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_senha = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_usuario = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl()
        Me.txtFTP_host = New DevExpress.XtraEditors.TextEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtPrefixoParcelamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.optMargemModeloCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.spMargemRecebimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.optAlteracaoPrecoFechaCaixa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.optImpComprovanteFunc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optEstoque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.optRestricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optPontos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optBaixaRetroativa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.spMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.optAlteraPrecoAuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.optDescontoValeAutomaticoPromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.calDescontoValeAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.spExtensaoVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.spParcelasVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.spDiaVale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spTamanhoMotivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl57.SuspendLayout()
        CType(Me.optTransfCaixaMesmoDia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl54.SuspendLayout()
        CType(Me.caldiascupomtroca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.optClienteTroca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.optBuscaClienteNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl55.SuspendLayout()
        CType(Me.spqtddiasmovimentocaixa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.optexibirfotopdv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.spQtdDiasRelatorio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.optImpressaoGerencial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.spTamanhoMotivoVendaEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.optAlteraPrecoTroca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.optOrdemImpressaoCupom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.optUsarCodigoEAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.optTipoExportarGrid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.optDescricaoExtrato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.optDescricaoItemNFE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.spAlertaTransferenciaDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.optTipoTransferenciaAuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl53.SuspendLayout()
        CType(Me.optcustomediaponderada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        CType(Me.optLancaPagarConciliacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.optrecebimentocompleto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.opttiporecebimentocompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl56.SuspendLayout()
        CType(Me.optpedcompra_usarultimocusto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.optStatusInicialPedCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerex.SuspendLayout()
        CType(Me.txtTesteLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFTP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFTP.SuspendLayout()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.txtFTP_imagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.txtFTP_caminho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.optCompactar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.txtFTP_senha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.txtFTP_usuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.txtFTP_host.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'PanelControl3
        Me.PanelControl3.Controls.Add(Me.SimpleButton6)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 651)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(866, 69)
        Me.PanelControl3.TabIndex = 1
        'SimpleButton6
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(799, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancela"
        'cmdConfirma
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        'GroupControl11
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.txtPrefixoParcelamento)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(322, 50)
        Me.GroupControl11.TabIndex = 0
        Me.GroupControl11.Text = "Prefixo para Preço Parcelado"
        'txtPrefixoParcelamento
        Me.txtPrefixoParcelamento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrefixoParcelamento.EnterMoveNextControl = True
        Me.txtPrefixoParcelamento.Location = New System.Drawing.Point(2, 22)
        Me.txtPrefixoParcelamento.Name = "txtPrefixoParcelamento"
        Me.txtPrefixoParcelamento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefixoParcelamento.Properties.Appearance.Options.UseFont = True
        Me.txtPrefixoParcelamento.Properties.MaxLength = 8
        Me.txtPrefixoParcelamento.Size = New System.Drawing.Size(318, 24)
        Me.txtPrefixoParcelamento.TabIndex = 1
        'GroupControl1
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl7)
        Me.GroupControl1.Controls.Add(Me.GroupControl6)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(530, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(332, 77)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Receber Itens além do Pedido de Compra"
        'GroupControl7
        Me.GroupControl7.Controls.Add(Me.optMargemModeloCor)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(89, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(241, 53)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Incidência"
        'optMargemModeloCor
        Me.optMargemModeloCor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optMargemModeloCor.Location = New System.Drawing.Point(2, 22)
        Me.optMargemModeloCor.Name = "optMargemModeloCor"
        Me.optMargemModeloCor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMargemModeloCor.Properties.Appearance.Options.UseFont = True
        Me.optMargemModeloCor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Modelo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Cor")})
        Me.optMargemModeloCor.Size = New System.Drawing.Size(237, 29)
        Me.optMargemModeloCor.TabIndex = 1
        'GroupControl6
        Me.GroupControl6.Controls.Add(Me.spMargemRecebimento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(87, 53)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Quantidade"
        'spMargemRecebimento
        Me.spMargemRecebimento.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMargemRecebimento.EnterMoveNextControl = True
        Me.spMargemRecebimento.Location = New System.Drawing.Point(4, 24)
        Me.spMargemRecebimento.Name = "spMargemRecebimento"
        Me.spMargemRecebimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMargemRecebimento.Properties.Appearance.Options.UseFont = True
        Me.spMargemRecebimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMargemRecebimento.Properties.DisplayFormat.FormatString = "n0"
        Me.spMargemRecebimento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemRecebimento.Properties.EditFormat.FormatString = "n0"
        Me.spMargemRecebimento.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemRecebimento.Properties.MaskSettings.Set("mask", "n0")
        Me.spMargemRecebimento.Properties.MaxLength = 2
        Me.spMargemRecebimento.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMargemRecebimento.Size = New System.Drawing.Size(79, 24)
        Me.spMargemRecebimento.TabIndex = 3
        'PanelControl1
        Me.PanelControl1.Controls.Add(Me.GroupControl35)
        Me.PanelControl1.Controls.Add(Me.GroupControl30)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 210)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl1.TabIndex = 0
        'GroupControl35
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl35.Controls.Add(Me.optAlteracaoPrecoFechaCaixa)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(430, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(432, 50)
        Me.GroupControl35.TabIndex = 9
        Me.GroupControl35.Text = "Caixa só pode ser fechado após conferir Alterações de Preço"
        'optAlteracaoPrecoFechaCaixa
        Me.optAlteracaoPrecoFechaCaixa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAlteracaoPrecoFechaCaixa.Location = New System.Drawing.Point(2, 22)
        Me.optAlteracaoPrecoFechaCaixa.Name = "optAlteracaoPrecoFechaCaixa"
        Me.optAlteracaoPrecoFechaCaixa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlteracaoPrecoFechaCaixa.Properties.Appearance.Options.UseFont = True
        Me.optAlteracaoPrecoFechaCaixa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optAlteracaoPrecoFechaCaixa.Size = New System.Drawing.Size(428, 26)
        Me.optAlteracaoPrecoFechaCaixa.TabIndex = 1
        'GroupControl30
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.optImpComprovanteFunc)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(428, 50)
        Me.GroupControl30.TabIndex = 9
        Me.GroupControl30.Text = "Habilitar impressão de comprovante de despesas de funcionários"
        'optImpComprovanteFunc
        Me.optImpComprovanteFunc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optImpComprovanteFunc.Location = New System.Drawing.Point(2, 22)
        Me.optImpComprovanteFunc.Name = "optImpComprovanteFunc"
        Me.optImpComprovanteFunc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optImpComprovanteFunc.Properties.Appearance.Options.UseFont = True
        Me.optImpComprovanteFunc.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optImpComprovanteFunc.Size = New System.Drawing.Size(424, 26)
        Me.optImpComprovanteFunc.TabIndex = 1
        'GroupControl3
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optEstoque)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(592, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(270, 50)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Visualização do Estoque nas Lojas"
        'optEstoque
        Me.optEstoque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEstoque.Location = New System.Drawing.Point(2, 22)
        Me.optEstoque.Name = "optEstoque"
        Me.optEstoque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEstoque.Properties.Appearance.Options.UseFont = True
        Me.optEstoque.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Todas Lojas"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Uma Loja")})
        Me.optEstoque.Size = New System.Drawing.Size(266, 26)
        Me.optEstoque.TabIndex = 0
        'GroupControl5
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.optRestricao)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(277, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(315, 50)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Consultas Gerenciais nas Lojas"
        'optRestricao
        Me.optRestricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optRestricao.Location = New System.Drawing.Point(2, 22)
        Me.optRestricao.Name = "optRestricao"
        Me.optRestricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRestricao.Properties.Appearance.Options.UseFont = True
        Me.optRestricao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Padrão"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Restritivo")})
        Me.optRestricao.Size = New System.Drawing.Size(311, 26)
        Me.optRestricao.TabIndex = 0
        'GroupControl2
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl2.Controls.Add(Me.RichTextBox1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(864, 192)
        Me.GroupControl2.TabIndex = 14
        Me.GroupControl2.Text = "Texto para Comprovante de Análise de Defeito do Cliente"
        'RichTextBox1
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(2, 33)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.RichTextBox1.MaxLength = 500
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(860, 157)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        'PanelControl2
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl11)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl2.TabIndex = 9
        'GroupControl4
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optPontos)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(538, 50)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Controle de Pontos Vendedores"
        'optPontos
        Me.optPontos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPontos.Location = New System.Drawing.Point(2, 22)
        Me.optPontos.Name = "optPontos"
        Me.optPontos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPontos.Properties.Appearance.Options.UseFont = True
        Me.optPontos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Habilitado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Desabilitado")})
        Me.optPontos.Size = New System.Drawing.Size(534, 26)
        Me.optPontos.TabIndex = 0
        'GroupControl8
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.optBaixaRetroativa)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(538, 57)
        Me.GroupControl8.TabIndex = 11
        Me.GroupControl8.Text = "Permitir Data de Baixa retroativa no Contas à Pagar"
        'optBaixaRetroativa
        Me.optBaixaRetroativa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaixaRetroativa.Location = New System.Drawing.Point(2, 22)
        Me.optBaixaRetroativa.Name = "optBaixaRetroativa"
        Me.optBaixaRetroativa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaixaRetroativa.Properties.Appearance.Options.UseFont = True
        Me.optBaixaRetroativa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optBaixaRetroativa.Size = New System.Drawing.Size(534, 33)
        Me.optBaixaRetroativa.TabIndex = 1
        'GroupControl9
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.GroupControl12)
        Me.GroupControl9.Controls.Add(Me.GroupControl10)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(182, 79)
        Me.GroupControl9.TabIndex = 12
        Me.GroupControl9.Text = "Tolerância para Entrega"
        'GroupControl12
        Me.GroupControl12.Controls.Add(Me.spMaximo)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(91, 22)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(89, 55)
        Me.GroupControl12.TabIndex = 1
        Me.GroupControl12.Text = "Depois (dias)"
        'spMaximo
        Me.spMaximo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMaximo.EnterMoveNextControl = True
        Me.spMaximo.Location = New System.Drawing.Point(6, 25)
        Me.spMaximo.Name = "spMaximo"
        Me.spMaximo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMaximo.Properties.Appearance.Options.UseFont = True
        Me.spMaximo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMaximo.Properties.DisplayFormat.FormatString = "n0"
        Me.spMaximo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMaximo.Properties.EditFormat.FormatString = "n0"
        Me.spMaximo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMaximo.Properties.MaskSettings.Set("mask", "n0")
        Me.spMaximo.Properties.MaxLength = 2
        Me.spMaximo.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMaximo.Size = New System.Drawing.Size(77, 24)
        Me.spMaximo.TabIndex = 3
        'GroupControl10
        Me.GroupControl10.Controls.Add(Me.spMinimo)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(89, 55)
        Me.GroupControl10.TabIndex = 0
        Me.GroupControl10.Text = "Antes (dias)"
        'spMinimo
        Me.spMinimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMinimo.EnterMoveNextControl = True
        Me.spMinimo.Location = New System.Drawing.Point(5, 25)
        Me.spMinimo.Name = "spMinimo"
        Me.spMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMinimo.Properties.Appearance.Options.UseFont = True
        Me.spMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMinimo.Properties.DisplayFormat.FormatString = "n0"
        Me.spMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMinimo.Properties.EditFormat.FormatString = "n0"
        Me.spMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMinimo.Properties.MaskSettings.Set("mask", "n0")
        Me.spMinimo.Properties.MaxLength = 2
        Me.spMinimo.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMinimo.Size = New System.Drawing.Size(77, 24)
        Me.spMinimo.TabIndex = 3
        'GroupControl13
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.optAlteraPrecoAuto)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(184, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(399, 79)
        Me.GroupControl13.TabIndex = 13
        Me.GroupControl13.Text = "Alterar Preço de Venda nos Pedidos ao alterar preço do produto"
        'optAlteraPrecoAuto
        Me.optAlteraPrecoAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAlteraPrecoAuto.Location = New System.Drawing.Point(2, 22)
        Me.optAlteraPrecoAuto.Name = "optAlteraPrecoAuto"
        Me.optAlteraPrecoAuto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlteraPrecoAuto.Properties.Appearance.Options.UseFont = True
        Me.optAlteraPrecoAuto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optAlteraPrecoAuto.Size = New System.Drawing.Size(395, 55)
        Me.optAlteraPrecoAuto.TabIndex = 2
        'GroupControl14
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.GroupControl21)
        Me.GroupControl14.Controls.Add(Me.GroupControl17)
        Me.GroupControl14.Controls.Add(Me.GroupControl15)
        Me.GroupControl14.Controls.Add(Me.GroupControl16)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl14.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(864, 102)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Vale Mercadoria"
        'GroupControl21
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.GroupControl28)
        Me.GroupControl21.Controls.Add(Me.GroupControl18)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(430, 22)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(432, 78)
        Me.GroupControl21.TabIndex = 5
        Me.GroupControl21.Text = "Desconto do Vale Mercadoria Automático"
        'GroupControl28
        Me.GroupControl28.Controls.Add(Me.optDescontoValeAutomaticoPromo)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl28.Location = New System.Drawing.Point(162, 22)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(268, 54)
        Me.GroupControl28.TabIndex = 24
        Me.GroupControl28.Text = "Aplicar para Produtos em Promoção"
        'optDescontoValeAutomaticoPromo
        Me.optDescontoValeAutomaticoPromo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDescontoValeAutomaticoPromo.Location = New System.Drawing.Point(2, 22)
        Me.optDescontoValeAutomaticoPromo.Name = "optDescontoValeAutomaticoPromo"
        Me.optDescontoValeAutomaticoPromo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDescontoValeAutomaticoPromo.Properties.Appearance.Options.UseFont = True
        Me.optDescontoValeAutomaticoPromo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optDescontoValeAutomaticoPromo.Size = New System.Drawing.Size(264, 30)
        Me.optDescontoValeAutomaticoPromo.TabIndex = 22
        'GroupControl18
        Me.GroupControl18.Controls.Add(Me.calDescontoValeAutomatico)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(160, 54)
        Me.GroupControl18.TabIndex = 23
        Me.GroupControl18.Text = "Percentual"
        'calDescontoValeAutomatico
        Me.calDescontoValeAutomatico.EnterMoveNextControl = True
        Me.calDescontoValeAutomatico.Location = New System.Drawing.Point(5, 25)
        Me.calDescontoValeAutomatico.Name = "calDescontoValeAutomatico"
        Me.calDescontoValeAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDescontoValeAutomatico.Properties.Appearance.Options.UseFont = True
        Me.calDescontoValeAutomatico.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDescontoValeAutomatico.Properties.DisplayFormat.FormatString = "n2"
        Me.calDescontoValeAutomatico.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDescontoValeAutomatico.Properties.EditFormat.FormatString = "n2"
        Me.calDescontoValeAutomatico.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calDescontoValeAutomatico.Properties.MaskSettings.Set("mask", "n2")
        Me.calDescontoValeAutomatico.Properties.MaxLength = 5
        Me.calDescontoValeAutomatico.Size = New System.Drawing.Size(151, 24)
        Me.calDescontoValeAutomatico.TabIndex = 21
        'GroupControl17
        Me.GroupControl17.Controls.Add(Me.spExtensaoVale)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(277, 22)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(153, 78)
        Me.GroupControl17.TabIndex = 2
        Me.GroupControl17.Text = "Máximo 1a. Parcela (dias)"
        'spExtensaoVale
        Me.spExtensaoVale.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spExtensaoVale.EnterMoveNextControl = True
        Me.spExtensaoVale.Location = New System.Drawing.Point(5, 38)
        Me.spExtensaoVale.Name = "spExtensaoVale"
        Me.spExtensaoVale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spExtensaoVale.Properties.Appearance.Options.UseFont = True
        Me.spExtensaoVale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spExtensaoVale.Properties.DisplayFormat.FormatString = "n0"
        Me.spExtensaoVale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spExtensaoVale.Properties.EditFormat.FormatString = "n0"
        Me.spExtensaoVale.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spExtensaoVale.Properties.MaskSettings.Set("mask", "n0")
        Me.spExtensaoVale.Properties.MaxLength = 3
        Me.spExtensaoVale.Properties.MaxValue = New Decimal(New Integer() {120, 0, 0, 0})
        Me.spExtensaoVale.Size = New System.Drawing.Size(142, 24)
        Me.spExtensaoVale.TabIndex = 3
        'GroupControl15
        Me.GroupControl15.Controls.Add(Me.spParcelasVale)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(143, 22)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(134, 78)
        Me.GroupControl15.TabIndex = 1
        Me.GroupControl15.Text = "Máximo de Parcelas"
        'spParcelasVale
        Me.spParcelasVale.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spParcelasVale.Location = New System.Drawing.Point(6, 38)
        Me.spParcelasVale.Name = "spParcelasVale"
        Me.spParcelasVale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spParcelasVale.Properties.Appearance.Options.UseFont = True
        Me.spParcelasVale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spParcelasVale.Properties.DisplayFormat.FormatString = "n0"
        Me.spParcelasVale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spParcelasVale.Properties.EditFormat.FormatString = "n0"
        Me.spParcelasVale.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spParcelasVale.Properties.MaskSettings.Set("mask", "n0")
        Me.spParcelasVale.Properties.MaxLength = 2
        Me.spParcelasVale.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.spParcelasVale.Size = New System.Drawing.Size(122, 24)
        Me.spParcelasVale.TabIndex = 1
        'GroupControl16
        Me.GroupControl16.Controls.Add(Me.spDiaVale)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(141, 78)
        Me.GroupControl16.TabIndex = 0
        Me.GroupControl16.Text = "Dia do Vencimento"
        'spDiaVale
        Me.spDiaVale.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spDiaVale.Location = New System.Drawing.Point(5, 38)
        Me.spDiaVale.Name = "spDiaVale"
        Me.spDiaVale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spDiaVale.Properties.Appearance.Options.UseFont = True
        Me.spDiaVale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spDiaVale.Properties.DisplayFormat.FormatString = "n0"
        Me.spDiaVale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spDiaVale.Properties.EditFormat.FormatString = "n0"
        Me.spDiaVale.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spDiaVale.Properties.MaskSettings.Set("mask", "n0")
        Me.spDiaVale.Properties.MaxLength = 2
        Me.spDiaVale.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.spDiaVale.Size = New System.Drawing.Size(130, 24)
        Me.spDiaVale.TabIndex = 1
        'spTamanhoMotivo
        Me.spTamanhoMotivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spTamanhoMotivo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spTamanhoMotivo.EnterMoveNextControl = True
        Me.spTamanhoMotivo.Location = New System.Drawing.Point(2, 22)
        Me.spTamanhoMotivo.Name = "spTamanhoMotivo"
        Me.spTamanhoMotivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spTamanhoMotivo.Properties.Appearance.Options.UseFont = True
        Me.spTamanhoMotivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spTamanhoMotivo.Properties.DisplayFormat.FormatString = "n0"
        Me.spTamanhoMotivo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTamanhoMotivo.Properties.EditFormat.FormatString = "n0"
        Me.spTamanhoMotivo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTamanhoMotivo.Properties.Mask.EditMask = "n0"
        Me.spTamanhoMotivo.Properties.MaxLength = 2
        Me.spTamanhoMotivo.Properties.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.spTamanhoMotivo.Size = New System.Drawing.Size(130, 24)
        Me.spTamanhoMotivo.TabIndex = 3
        'XtraTabControl1
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(866, 651)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        'XtraTabPage1
        Me.XtraTabPage1.Controls.Add(Me.PanelControl18)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl17)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl15)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl14)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(864, 611)
        Me.XtraTabPage1.Text = "Nas Lojas"
        'PanelControl18
        Me.PanelControl18.Controls.Add(Me.GroupControl57)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(0, 553)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl18.TabIndex = 18
        'GroupControl57
        Me.GroupControl57.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl57.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl57.AppearanceCaption.Options.UseFont = True
        Me.GroupControl57.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl57.Controls.Add(Me.optTransfCaixaMesmoDia)
        Me.GroupControl57.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl57.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl57.Name = "GroupControl57"
        Me.GroupControl57.Size = New System.Drawing.Size(428, 50)
        Me.GroupControl57.TabIndex = 17
        Me.GroupControl57.Text = "Restringir Transferência de Caixa apenas para o mesmo dia"
        'optTransfCaixaMesmoDia
        Me.optTransfCaixaMesmoDia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTransfCaixaMesmoDia.Location = New System.Drawing.Point(2, 22)
        Me.optTransfCaixaMesmoDia.Name = "optTransfCaixaMesmoDia"
        Me.optTransfCaixaMesmoDia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTransfCaixaMesmoDia.Properties.Appearance.Options.UseFont = True
        Me.optTransfCaixaMesmoDia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não")})
        Me.optTransfCaixaMesmoDia.Size = New System.Drawing.Size(424, 26)
        Me.optTransfCaixaMesmoDia.TabIndex = 1
        'PanelControl17
        Me.PanelControl17.Controls.Add(Me.GroupControl54)
        Me.PanelControl17.Controls.Add(Me.GroupControl20)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(0, 453)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(864, 100)
        Me.PanelControl17.TabIndex = 16
        'GroupControl54
        Me.GroupControl54.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl54.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl54.AppearanceCaption.Options.UseFont = True
        Me.GroupControl54.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl54.Controls.Add(Me.LabelControl3)
        Me.GroupControl54.Controls.Add(Me.caldiascupomtroca)
        Me.GroupControl54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl54.Location = New System.Drawing.Point(430, 2)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(432, 96)
        Me.GroupControl54.TabIndex = 11
        Me.GroupControl54.Text = "Para Troca com Emissão de NF-e Entrada"
        'LabelControl3
        Me.LabelControl3.Location = New System.Drawing.Point(6, 25)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(247, 13)
        Me.LabelControl3.TabIndex = 32
        Me.LabelControl3.Text = "Prazo para uso do Cupom Fiscal de Origem, em dias"
        'caldiascupomtroca
        Me.caldiascupomtroca.EditValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.caldiascupomtroca.EnterMoveNextControl = True
        Me.caldiascupomtroca.Location = New System.Drawing.Point(5, 44)
        Me.caldiascupomtroca.Name = "caldiascupomtroca"
        Me.caldiascupomtroca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.caldiascupomtroca.Properties.Appearance.Options.UseFont = True
        Me.caldiascupomtroca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.caldiascupomtroca.Properties.DisplayFormat.FormatString = "n0"
        Me.caldiascupomtroca.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.caldiascupomtroca.Properties.EditFormat.FormatString = "n0"
        Me.caldiascupomtroca.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.caldiascupomtroca.Properties.MaskSettings.Set("mask", "n0")
        Me.caldiascupomtroca.Properties.MaxLength = 2
        Me.caldiascupomtroca.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.caldiascupomtroca.Size = New System.Drawing.Size(144, 24)
        Me.caldiascupomtroca.TabIndex = 5
        'GroupControl20
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.Controls.Add(Me.optClienteTroca)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(428, 96)
        Me.GroupControl20.TabIndex = 4
        Me.GroupControl20.Text = "Exigir Cliente nos casos de Troca"
        'optClienteTroca
        Me.optClienteTroca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optClienteTroca.Location = New System.Drawing.Point(2, 22)
        Me.optClienteTroca.Name = "optClienteTroca"
        Me.optClienteTroca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optClienteTroca.Properties.Appearance.Options.UseFont = True
        Me.optClienteTroca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Parcial"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Sempre"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Emissão de NF-e de Entrada")})
        Me.optClienteTroca.Size = New System.Drawing.Size(424, 72)
        Me.optClienteTroca.TabIndex = 1
        'PanelControl15
        Me.PanelControl15.Controls.Add(Me.GroupControl50)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(0, 399)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl15.TabIndex = 15
        'GroupControl50
        Me.GroupControl50.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl50.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl50.AppearanceCaption.Options.UseFont = True
        Me.GroupControl50.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl50.Controls.Add(Me.optBuscaClienteNome)
        Me.GroupControl50.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl50.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(428, 50)
        Me.GroupControl50.TabIndex = 10
        Me.GroupControl50.Text = "Permitir busca de cliente pelo nome"
        'optBuscaClienteNome
        Me.optBuscaClienteNome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBuscaClienteNome.Location = New System.Drawing.Point(2, 22)
        Me.optBuscaClienteNome.Name = "optBuscaClienteNome"
        Me.optBuscaClienteNome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBuscaClienteNome.Properties.Appearance.Options.UseFont = True
        Me.optBuscaClienteNome.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optBuscaClienteNome.Size = New System.Drawing.Size(424, 26)
        Me.optBuscaClienteNome.TabIndex = 1
        'PanelControl9
        Me.PanelControl9.Controls.Add(Me.GroupControl55)
        Me.PanelControl9.Controls.Add(Me.GroupControl46)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(0, 341)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(864, 58)
        Me.PanelControl9.TabIndex = 14
        'GroupControl55
        Me.GroupControl55.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl55.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl55.AppearanceCaption.Options.UseFont = True
        Me.GroupControl55.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl55.Controls.Add(Me.LabelControl1)
        Me.GroupControl55.Controls.Add(Me.spqtddiasmovimentocaixa)
        Me.GroupControl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl55.Location = New System.Drawing.Point(430, 2)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(432, 54)
        Me.GroupControl55.TabIndex = 48
        Me.GroupControl55.Text = "Quantidade de Dias para Consultar Movimento do Caixa"
        'LabelControl1
        Me.LabelControl1.Location = New System.Drawing.Point(158, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(145, 13)
        Me.LabelControl1.TabIndex = 31
        Me.LabelControl1.Text = "0 = Liberado qualquer período"
        'spqtddiasmovimentocaixa
        Me.spqtddiasmovimentocaixa.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spqtddiasmovimentocaixa.EnterMoveNextControl = True
        Me.spqtddiasmovimentocaixa.Location = New System.Drawing.Point(5, 25)
        Me.spqtddiasmovimentocaixa.Name = "spqtddiasmovimentocaixa"
        Me.spqtddiasmovimentocaixa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spqtddiasmovimentocaixa.Properties.Appearance.Options.UseFont = True
        Me.spqtddiasmovimentocaixa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spqtddiasmovimentocaixa.Properties.DisplayFormat.FormatString = "n0"
        Me.spqtddiasmovimentocaixa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spqtddiasmovimentocaixa.Properties.EditFormat.FormatString = "n0"
        Me.spqtddiasmovimentocaixa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spqtddiasmovimentocaixa.Properties.MaskSettings.Set("mask", "n0")
        Me.spqtddiasmovimentocaixa.Properties.MaxLength = 3
        Me.spqtddiasmovimentocaixa.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spqtddiasmovimentocaixa.Size = New System.Drawing.Size(144, 24)
        Me.spqtddiasmovimentocaixa.TabIndex = 30
        'GroupControl46
        Me.GroupControl46.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl46.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl46.AppearanceCaption.Options.UseFont = True
        Me.GroupControl46.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl46.Controls.Add(Me.optexibirfotopdv)
        Me.GroupControl46.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl46.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(428, 54)
        Me.GroupControl46.TabIndex = 6
        Me.GroupControl46.Text = "Exibir Foto do Produto no PV"
        'optexibirfotopdv
        Me.optexibirfotopdv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optexibirfotopdv.Location = New System.Drawing.Point(2, 22)
        Me.optexibirfotopdv.Name = "optexibirfotopdv"
        Me.optexibirfotopdv.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optexibirfotopdv.Properties.Appearance.Options.UseFont = True
        Me.optexibirfotopdv.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optexibirfotopdv.Size = New System.Drawing.Size(424, 30)
        Me.optexibirfotopdv.TabIndex = 1
        'PanelControl8
        Me.PanelControl8.Controls.Add(Me.GroupControl32)
        Me.PanelControl8.Controls.Add(Me.GroupControl25)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 264)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(864, 77)
        Me.PanelControl8.TabIndex = 13
        'GroupControl32
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.GroupControl34)
        Me.GroupControl32.Controls.Add(Me.GroupControl33)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(430, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(432, 73)
        Me.GroupControl32.TabIndex = 10
        Me.GroupControl32.Text = "Relatórios Gerenciais"
        'GroupControl34
        Me.GroupControl34.Controls.Add(Me.spQtdDiasRelatorio)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl34.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(228, 49)
        Me.GroupControl34.TabIndex = 1
        Me.GroupControl34.Text = "Quantidade de Dias anteriores"
        'spQtdDiasRelatorio
        Me.spQtdDiasRelatorio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spQtdDiasRelatorio.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtdDiasRelatorio.EnterMoveNextControl = True
        Me.spQtdDiasRelatorio.Location = New System.Drawing.Point(2, 22)
        Me.spQtdDiasRelatorio.Name = "spQtdDiasRelatorio"
        Me.spQtdDiasRelatorio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spQtdDiasRelatorio.Properties.Appearance.Options.UseFont = True
        Me.spQtdDiasRelatorio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spQtdDiasRelatorio.Properties.DisplayFormat.FormatString = "n0"
        Me.spQtdDiasRelatorio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdDiasRelatorio.Properties.EditFormat.FormatString = "n0"
        Me.spQtdDiasRelatorio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdDiasRelatorio.Properties.MaskSettings.Set("mask", "n0")
        Me.spQtdDiasRelatorio.Properties.MaxLength = 3
        Me.spQtdDiasRelatorio.Properties.MaxValue = New Decimal(New Integer() {360, 0, 0, 0})
        Me.spQtdDiasRelatorio.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtdDiasRelatorio.Size = New System.Drawing.Size(224, 24)
        Me.spQtdDiasRelatorio.TabIndex = 4
        'GroupControl33
        Me.GroupControl33.Controls.Add(Me.optImpressaoGerencial)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(200, 49)
        Me.GroupControl33.TabIndex = 0
        Me.GroupControl33.Text = "Liberar Impressão"
        'optImpressaoGerencial
        Me.optImpressaoGerencial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optImpressaoGerencial.Location = New System.Drawing.Point(2, 22)
        Me.optImpressaoGerencial.Name = "optImpressaoGerencial"
        Me.optImpressaoGerencial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optImpressaoGerencial.Properties.Appearance.Options.UseFont = True
        Me.optImpressaoGerencial.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optImpressaoGerencial.Size = New System.Drawing.Size(196, 25)
        Me.optImpressaoGerencial.TabIndex = 1
        'GroupControl25
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.GroupControl27)
        Me.GroupControl25.Controls.Add(Me.GroupControl26)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(428, 73)
        Me.GroupControl25.TabIndex = 2
        Me.GroupControl25.Text = "Tamanho para Motivo de Cancelamento (0=não necessário)"
        'GroupControl27
        Me.GroupControl27.Controls.Add(Me.spTamanhoMotivo)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl27.Location = New System.Drawing.Point(141, 22)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(134, 49)
        Me.GroupControl27.TabIndex = 1
        Me.GroupControl27.Text = "Pedido/Comanda"
        'GroupControl26
        Me.GroupControl26.Controls.Add(Me.spTamanhoMotivoVendaEx)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl26.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(139, 49)
        Me.GroupControl26.TabIndex = 0
        Me.GroupControl26.Text = "Venda"
        'spTamanhoMotivoVendaEx
        Me.spTamanhoMotivoVendaEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spTamanhoMotivoVendaEx.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spTamanhoMotivoVendaEx.EnterMoveNextControl = True
        Me.spTamanhoMotivoVendaEx.Location = New System.Drawing.Point(2, 22)
        Me.spTamanhoMotivoVendaEx.Name = "spTamanhoMotivoVendaEx"
        Me.spTamanhoMotivoVendaEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spTamanhoMotivoVendaEx.Properties.Appearance.Options.UseFont = True
        Me.spTamanhoMotivoVendaEx.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spTamanhoMotivoVendaEx.Properties.DisplayFormat.FormatString = "n0"
        Me.spTamanhoMotivoVendaEx.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTamanhoMotivoVendaEx.Properties.EditFormat.FormatString = "n0"
        Me.spTamanhoMotivoVendaEx.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTamanhoMotivoVendaEx.Properties.Mask.EditMask = "n0"
        Me.spTamanhoMotivoVendaEx.Properties.MaxLength = 2
        Me.spTamanhoMotivoVendaEx.Properties.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.spTamanhoMotivoVendaEx.Size = New System.Drawing.Size(135, 24)
        Me.spTamanhoMotivoVendaEx.TabIndex = 3
        'PanelControl4
        Me.PanelControl4.Controls.Add(Me.GroupControl23)
        Me.PanelControl4.Controls.Add(Me.GroupControl22)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 156)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl4.TabIndex = 11
        'GroupControl23
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.optAlteraPrecoTroca)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(430, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(432, 50)
        Me.GroupControl23.TabIndex = 7
        Me.GroupControl23.Text = "Mudança do Preço de Produto de Troca para valor Maior"
        'optAlteraPrecoTroca
        Me.optAlteraPrecoTroca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAlteraPrecoTroca.Location = New System.Drawing.Point(2, 22)
        Me.optAlteraPrecoTroca.Name = "optAlteraPrecoTroca"
        Me.optAlteraPrecoTroca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAlteraPrecoTroca.Properties.Appearance.Options.UseFont = True
        Me.optAlteraPrecoTroca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Supervisor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Gerente")})
        Me.optAlteraPrecoTroca.Size = New System.Drawing.Size(428, 26)
        Me.optAlteraPrecoTroca.TabIndex = 1
        'GroupControl22
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.optOrdemImpressaoCupom)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(428, 50)
        Me.GroupControl22.TabIndex = 6
        Me.GroupControl22.Text = "Ordem na Impressão do Cupom Fiscal"
        'optOrdemImpressaoCupom
        Me.optOrdemImpressaoCupom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optOrdemImpressaoCupom.Location = New System.Drawing.Point(2, 22)
        Me.optOrdemImpressaoCupom.Name = "optOrdemImpressaoCupom"
        Me.optOrdemImpressaoCupom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOrdemImpressaoCupom.Properties.Appearance.Options.UseFont = True
        Me.optOrdemImpressaoCupom.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Padrão LordaNor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Marca/Categoria/Referência")})
        Me.optOrdemImpressaoCupom.Size = New System.Drawing.Size(424, 26)
        Me.optOrdemImpressaoCupom.TabIndex = 1
        'PanelControl7
        Me.PanelControl7.Controls.Add(Me.GroupControl3)
        Me.PanelControl7.Controls.Add(Me.GroupControl5)
        Me.PanelControl7.Controls.Add(Me.GroupControl24)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 102)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(864, 54)
        Me.PanelControl7.TabIndex = 12
        'GroupControl24
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.Controls.Add(Me.optUsarCodigoEAN)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl24.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(275, 50)
        Me.GroupControl24.TabIndex = 8
        Me.GroupControl24.Text = "Usar EAN do Fornecedor"
        'optUsarCodigoEAN
        Me.optUsarCodigoEAN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optUsarCodigoEAN.Location = New System.Drawing.Point(2, 22)
        Me.optUsarCodigoEAN.Name = "optUsarCodigoEAN"
        Me.optUsarCodigoEAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUsarCodigoEAN.Properties.Appearance.Options.UseFont = True
        Me.optUsarCodigoEAN.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.optUsarCodigoEAN.Size = New System.Drawing.Size(271, 26)
        Me.optUsarCodigoEAN.TabIndex = 1
        'XtraTabPage2
        Me.XtraTabPage2.Controls.Add(Me.GroupControl52)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl45)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(864, 611)
        Me.XtraTabPage2.Text = "Geral"
        'GroupControl52
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl52.Controls.Add(Me.optTipoExportarGrid)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl52.Location = New System.Drawing.Point(0, 558)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(864, 53)
        Me.GroupControl52.TabIndex = 25
        Me.GroupControl52.Text = "Impressão e Exportação de Grid de Dados"
        'optTipoExportarGrid
        Me.optTipoExportarGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipoExportarGrid.Location = New System.Drawing.Point(2, 22)
        Me.optTipoExportarGrid.Name = "optTipoExportarGrid"
        Me.optTipoExportarGrid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipoExportarGrid.Properties.Appearance.Options.UseFont = True
        Me.optTipoExportarGrid.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Exportar Padrão para Impressão"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Exportar Padrão para Excel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Sempre Perguntar Padrão")})
        Me.optTipoExportarGrid.Size = New System.Drawing.Size(860, 29)
        Me.optTipoExportarGrid.TabIndex = 3
        'PanelControl12
        Me.PanelControl12.Controls.Add(Me.GroupControl8)
        Me.PanelControl12.Controls.Add(Me.GroupControl29)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(0, 497)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(864, 61)
        Me.PanelControl12.TabIndex = 21
        'GroupControl29
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl29.Controls.Add(Me.optDescricaoExtrato)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(322, 57)
        Me.GroupControl29.TabIndex = 14
        Me.GroupControl29.Text = "Descrição Padrão no Extrato C/C"
        'optDescricaoExtrato
        Me.optDescricaoExtrato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDescricaoExtrato.Location = New System.Drawing.Point(2, 22)
        Me.optDescricaoExtrato.Name = "optDescricaoExtrato"
        Me.optDescricaoExtrato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDescricaoExtrato.Properties.Appearance.Options.UseFont = True
        Me.optDescricaoExtrato.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Grupo/Subgrupo/Fornecedor"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Informar")})
        Me.optDescricaoExtrato.Size = New System.Drawing.Size(318, 33)
        Me.optDescricaoExtrato.TabIndex = 22
        'GroupControl45
        Me.GroupControl45.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl45.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl45.AppearanceCaption.Options.UseFont = True
        Me.GroupControl45.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl45.Controls.Add(Me.optDescricaoItemNFE)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl45.Location = New System.Drawing.Point(0, 446)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(864, 51)
        Me.GroupControl45.TabIndex = 17
        Me.GroupControl45.Text = "Descrição dos Itens nas Notas Fiscais"
        'optDescricaoItemNFE
        Me.optDescricaoItemNFE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDescricaoItemNFE.Location = New System.Drawing.Point(2, 22)
        Me.optDescricaoItemNFE.Name = "optDescricaoItemNFE"
        Me.optDescricaoItemNFE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDescricaoItemNFE.Properties.Appearance.Options.UseFont = True
        Me.optDescricaoItemNFE.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Categoria/Modelo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Categoria/Modelo/Cor/Tamanho"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Modelo/Cor/Tamanho")})
        Me.optDescricaoItemNFE.Size = New System.Drawing.Size(860, 27)
        Me.optDescricaoItemNFE.TabIndex = 2
        'PanelControl13
        Me.PanelControl13.Controls.Add(Me.GroupControl36)
        Me.PanelControl13.Controls.Add(Me.GroupControl47)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 369)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(864, 77)
        Me.PanelControl13.TabIndex = 22
        'GroupControl36
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl36.Controls.Add(Me.GroupControl44)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl36.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(538, 73)
        Me.GroupControl36.TabIndex = 15
        Me.GroupControl36.Text = "Alerta de Movimento Recente de Produto na Tela de Transferências (em dias)"
        'GroupControl44
        Me.GroupControl44.Controls.Add(Me.spAlertaTransferenciaDias)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl44.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(135, 49)
        Me.GroupControl44.TabIndex = 0
        Me.GroupControl44.Text = "Ultimos ""n"" dias"
        'spAlertaTransferenciaDias
        Me.spAlertaTransferenciaDias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spAlertaTransferenciaDias.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spAlertaTransferenciaDias.EnterMoveNextControl = True
        Me.spAlertaTransferenciaDias.Location = New System.Drawing.Point(2, 22)
        Me.spAlertaTransferenciaDias.Name = "spAlertaTransferenciaDias"
        Me.spAlertaTransferenciaDias.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spAlertaTransferenciaDias.Properties.Appearance.Options.UseFont = True
        Me.spAlertaTransferenciaDias.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spAlertaTransferenciaDias.Properties.DisplayFormat.FormatString = "n0"
        Me.spAlertaTransferenciaDias.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAlertaTransferenciaDias.Properties.EditFormat.FormatString = "n0"
        Me.spAlertaTransferenciaDias.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAlertaTransferenciaDias.Properties.Mask.EditMask = "n0"
        Me.spAlertaTransferenciaDias.Properties.MaxLength = 2
        Me.spAlertaTransferenciaDias.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spAlertaTransferenciaDias.Size = New System.Drawing.Size(131, 24)
        Me.spAlertaTransferenciaDias.TabIndex = 3
        'GroupControl47
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl47.Controls.Add(Me.optTipoTransferenciaAuto)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl47.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(322, 73)
        Me.GroupControl47.TabIndex = 17
        Me.GroupControl47.Text = "Controle de Transferências ""Arrasta+Solta"""
        'optTipoTransferenciaAuto
        Me.optTipoTransferenciaAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipoTransferenciaAuto.Location = New System.Drawing.Point(2, 22)
        Me.optTipoTransferenciaAuto.Name = "optTipoTransferenciaAuto"
        Me.optTipoTransferenciaAuto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipoTransferenciaAuto.Properties.Appearance.Options.UseFont = True
        Me.optTipoTransferenciaAuto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Padrão"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Por Usuário")})
        Me.optTipoTransferenciaAuto.Size = New System.Drawing.Size(318, 49)
        Me.optTipoTransferenciaAuto.TabIndex = 2
        'PanelControl14
        Me.PanelControl14.Controls.Add(Me.GroupControl53)
        Me.PanelControl14.Controls.Add(Me.GroupControl13)
        Me.PanelControl14.Controls.Add(Me.GroupControl9)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 286)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(864, 83)
        Me.PanelControl14.TabIndex = 23
        'GroupControl53
        Me.GroupControl53.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl53.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl53.AppearanceCaption.Options.UseFont = True
        Me.GroupControl53.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl53.Controls.Add(Me.LabelControl2)
        Me.GroupControl53.Controls.Add(Me.optcustomediaponderada)
        Me.GroupControl53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl53.Location = New System.Drawing.Point(583, 2)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(279, 79)
        Me.GroupControl53.TabIndex = 14
        Me.GroupControl53.Text = "Usar Média Ponderada no Preço de Custo"
        'LabelControl2
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 53)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(275, 24)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Não é válido para recebimento sem pedido"
        'optcustomediaponderada
        Me.optcustomediaponderada.Dock = System.Windows.Forms.DockStyle.Top
        Me.optcustomediaponderada.Location = New System.Drawing.Point(2, 22)
        Me.optcustomediaponderada.Name = "optcustomediaponderada"
        Me.optcustomediaponderada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcustomediaponderada.Properties.Appearance.Options.UseFont = True
        Me.optcustomediaponderada.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optcustomediaponderada.Size = New System.Drawing.Size(275, 31)
        Me.optcustomediaponderada.TabIndex = 2
        'PanelControl10
        Me.PanelControl10.Controls.Add(Me.GroupControl49)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 231)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(864, 55)
        Me.PanelControl10.TabIndex = 18
        'GroupControl49
        Me.GroupControl49.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl49.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl49.AppearanceCaption.Options.UseFont = True
        Me.GroupControl49.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl49.Controls.Add(Me.optLancaPagarConciliacao)
        Me.GroupControl49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl49.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(860, 51)
        Me.GroupControl49.TabIndex = 17
        Me.GroupControl49.Text = "Lançar Contas à Pagar ao Conciliar XML com Pedido"
        'optLancaPagarConciliacao
        Me.optLancaPagarConciliacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optLancaPagarConciliacao.Location = New System.Drawing.Point(2, 22)
        Me.optLancaPagarConciliacao.Name = "optLancaPagarConciliacao"
        Me.optLancaPagarConciliacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLancaPagarConciliacao.Properties.Appearance.Options.UseFont = True
        Me.optLancaPagarConciliacao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não (liberar escolha)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim (liberar escolha)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("L", "Somente Loja"), New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "Somente Depto. Financeiro")})
        Me.optLancaPagarConciliacao.Size = New System.Drawing.Size(856, 27)
        Me.optLancaPagarConciliacao.TabIndex = 3
        'PanelControl11
        Me.PanelControl11.Controls.Add(Me.GroupControl48)
        Me.PanelControl11.Controls.Add(Me.GroupControl43)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 135)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(864, 96)
        Me.PanelControl11.TabIndex = 20
        'GroupControl48
        Me.GroupControl48.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl48.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl48.AppearanceCaption.Options.UseFont = True
        Me.GroupControl48.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl48.Controls.Add(Me.optrecebimentocompleto)
        Me.GroupControl48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl48.Location = New System.Drawing.Point(324, 2)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(538, 92)
        Me.GroupControl48.TabIndex = 19
        Me.GroupControl48.Text = "Informações para Recebimento de Produtos"
        'optrecebimentocompleto
        Me.optrecebimentocompleto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optrecebimentocompleto.Location = New System.Drawing.Point(2, 22)
        Me.optrecebimentocompleto.Name = "optrecebimentocompleto"
        Me.optrecebimentocompleto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optrecebimentocompleto.Properties.Appearance.Options.UseFont = True
        Me.optrecebimentocompleto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Básico"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Básico com Chave de Acesso da NF-e"), New DevExpress.XtraEditors.Controls.RadioGroupItem("I", "Integrado com Repositório NF-e"), New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Conciliado com XML")})
        Me.optrecebimentocompleto.Size = New System.Drawing.Size(534, 68)
        Me.optrecebimentocompleto.TabIndex = 2
        'GroupControl43
        Me.GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl43.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl43.AppearanceCaption.Options.UseFont = True
        Me.GroupControl43.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl43.Controls.Add(Me.opttiporecebimentocompra)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl43.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(322, 92)
        Me.GroupControl43.TabIndex = 16
        Me.GroupControl43.Text = "Formas de Recebimento de Produtos"
        'opttiporecebimentocompra
        Me.opttiporecebimentocompra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.opttiporecebimentocompra.Location = New System.Drawing.Point(2, 22)
        Me.opttiporecebimentocompra.Name = "opttiporecebimentocompra"
        Me.opttiporecebimentocompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opttiporecebimentocompra.Properties.Appearance.Options.UseFont = True
        Me.opttiporecebimentocompra.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Com Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sem Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Ambos")})
        Me.opttiporecebimentocompra.Size = New System.Drawing.Size(318, 68)
        Me.opttiporecebimentocompra.TabIndex = 2
        'PanelControl16
        Me.PanelControl16.Controls.Add(Me.GroupControl56)
        Me.PanelControl16.Controls.Add(Me.GroupControl1)
        Me.PanelControl16.Controls.Add(Me.GroupControl51)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(864, 81)
        Me.PanelControl16.TabIndex = 24
        'GroupControl56
        Me.GroupControl56.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl56.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl56.AppearanceCaption.Options.UseFont = True
        Me.GroupControl56.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl56.Controls.Add(Me.optpedcompra_usarultimocusto)
        Me.GroupControl56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl56.Location = New System.Drawing.Point(220, 2)
        Me.GroupControl56.Name = "GroupControl56"
        Me.GroupControl56.Size = New System.Drawing.Size(310, 77)
        Me.GroupControl56.TabIndex = 18
        Me.GroupControl56.Text = "Usar Custo e Venda Atual no Pedido de Compra"
        'optpedcompra_usarultimocusto
        Me.optpedcompra_usarultimocusto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optpedcompra_usarultimocusto.Location = New System.Drawing.Point(2, 22)
        Me.optpedcompra_usarultimocusto.Name = "optpedcompra_usarultimocusto"
        Me.optpedcompra_usarultimocusto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optpedcompra_usarultimocusto.Properties.Appearance.Options.UseFont = True
        Me.optpedcompra_usarultimocusto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optpedcompra_usarultimocusto.Size = New System.Drawing.Size(306, 53)
        Me.optpedcompra_usarultimocusto.TabIndex = 2
        'GroupControl51
        Me.GroupControl51.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl51.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl51.AppearanceCaption.Options.UseFont = True
        Me.GroupControl51.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl51.Controls.Add(Me.optStatusInicialPedCompra)
        Me.GroupControl51.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl51.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(218, 77)
        Me.GroupControl51.TabIndex = 17
        Me.GroupControl51.Text = "Status Inicial Pedidos de Compra"
        'optStatusInicialPedCompra
        Me.optStatusInicialPedCompra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optStatusInicialPedCompra.Location = New System.Drawing.Point(2, 22)
        Me.optStatusInicialPedCompra.Name = "optStatusInicialPedCompra"
        Me.optStatusInicialPedCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatusInicialPedCompra.Properties.Appearance.Options.UseFont = True
        Me.optStatusInicialPedCompra.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Aberto"), New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Pendente")})
        Me.optStatusInicialPedCompra.Size = New System.Drawing.Size(214, 53)
        Me.optStatusInicialPedCompra.TabIndex = 2
        'XtraTabPage3
        Me.XtraTabPage3.Controls.Add(Me.GroupControl31)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl19)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(864, 611)
        Me.XtraTabPage3.Text = "Textos"
        'GroupControl31
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl31.Controls.Add(Me.txtObsSacolaCliente)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl31.Location = New System.Drawing.Point(0, 336)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(864, 275)
        Me.GroupControl31.TabIndex = 16
        Me.GroupControl31.Text = "Texto para Sacola do Cliente"
        'txtObsSacolaCliente
        Me.txtObsSacolaCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObsSacolaCliente.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObsSacolaCliente.Location = New System.Drawing.Point(2, 33)
        Me.txtObsSacolaCliente.Margin = New System.Windows.Forms.Padding(5)
        Me.txtObsSacolaCliente.MaxLength = 500
        Me.txtObsSacolaCliente.Name = "txtObsSacolaCliente"
        Me.txtObsSacolaCliente.Size = New System.Drawing.Size(860, 240)
        Me.txtObsSacolaCliente.TabIndex = 0
        Me.txtObsSacolaCliente.Text = ""
        'GroupControl19
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl19.Controls.Add(Me.txtObsPedidoVenda)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl19.Location = New System.Drawing.Point(0, 192)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(864, 144)
        Me.GroupControl19.TabIndex = 15
        Me.GroupControl19.Text = "Texto para Pedido de Venda Loja"
        'txtObsPedidoVenda
        Me.txtObsPedidoVenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObsPedidoVenda.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObsPedidoVenda.Location = New System.Drawing.Point(2, 33)
        Me.txtObsPedidoVenda.Margin = New System.Windows.Forms.Padding(5)
        Me.txtObsPedidoVenda.MaxLength = 200
        Me.txtObsPedidoVenda.Name = "txtObsPedidoVenda"
        Me.txtObsPedidoVenda.Size = New System.Drawing.Size(860, 109)
        Me.txtObsPedidoVenda.TabIndex = 0
        Me.txtObsPedidoVenda.Text = ""
        'XtraTabPage4
        Me.XtraTabPage4.Controls.Add(Me.fraVelmerex)
        Me.XtraTabPage4.Controls.Add(Me.fraFTP)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(864, 611)
        Me.XtraTabPage4.Text = "FTP"
        'fraVelmerex
        Me.fraVelmerex.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVelmerex.AppearanceCaption.Options.UseFont = True
        Me.fraVelmerex.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraVelmerex.Controls.Add(Me.SimpleButton2)
        Me.fraVelmerex.Controls.Add(Me.txtTesteLink)
        Me.fraVelmerex.Controls.Add(Me.SimpleButton1)
        Me.fraVelmerex.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraVelmerex.Location = New System.Drawing.Point(0, 523)
        Me.fraVelmerex.Name = "fraVelmerex"
        Me.fraVelmerex.Size = New System.Drawing.Size(864, 88)
        Me.fraVelmerex.TabIndex = 6
        Me.fraVelmerex.Text = "Teste de Link da Imagem - Velmerex"
        'SimpleButton2
        Me.SimpleButton2.Location = New System.Drawing.Point(68, 24)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(224, 33)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Confirguração FTP Velmerex (Alternativo)"
        'txtTesteLink
        Me.txtTesteLink.EditValue = ""
        Me.txtTesteLink.EnterMoveNextControl = True
        Me.txtTesteLink.Location = New System.Drawing.Point(5, 63)
        Me.txtTesteLink.Name = "txtTesteLink"
        Me.txtTesteLink.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTesteLink.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTesteLink.Properties.Appearance.Options.UseFont = True
        Me.txtTesteLink.Properties.Appearance.Options.UseForeColor = True
        Me.txtTesteLink.Properties.MaxLength = 200
        Me.txtTesteLink.Size = New System.Drawing.Size(472, 22)
        Me.txtTesteLink.TabIndex = 4
        'SimpleButton1
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 24)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(57, 33)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Upload"
        'fraFTP
        Me.fraFTP.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFTP.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFTP.AppearanceCaption.Options.UseFont = True
        Me.fraFTP.AppearanceCaption.Options.UseForeColor = True
        Me.fraFTP.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraFTP.Controls.Add(Me.GroupControl37)
        Me.fraFTP.Controls.Add(Me.PanelControl5)
        Me.fraFTP.Controls.Add(Me.PanelControl6)
        Me.fraFTP.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFTP.Location = New System.Drawing.Point(0, 0)
        Me.fraFTP.Name = "fraFTP"
        Me.fraFTP.Size = New System.Drawing.Size(864, 176)
        Me.fraFTP.TabIndex = 3
        Me.fraFTP.Text = "Configurações de FTP - Imagens"
        'GroupControl37
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl37.Controls.Add(Me.txtFTP_imagem)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl37.Location = New System.Drawing.Point(2, 124)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(860, 49)
        Me.GroupControl37.TabIndex = 2
        Me.GroupControl37.Text = "Caminho Imagem"
        'txtFTP_imagem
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
        Me.txtFTP_imagem.Size = New System.Drawing.Size(856, 24)
        Me.txtFTP_imagem.TabIndex = 4
        'PanelControl5
        Me.PanelControl5.Controls.Add(Me.GroupControl38)
        Me.PanelControl5.Controls.Add(Me.GroupControl39)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 71)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(860, 53)
        Me.PanelControl5.TabIndex = 1
        'GroupControl38
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl38.Controls.Add(Me.txtFTP_caminho)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl38.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(726, 49)
        Me.GroupControl38.TabIndex = 0
        Me.GroupControl38.Text = "Caminho Pasta FTP"
        'txtFTP_caminho
        Me.txtFTP_caminho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_caminho.EditValue = ""
        Me.txtFTP_caminho.EnterMoveNextControl = True
        Me.txtFTP_caminho.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_caminho.Name = "txtFTP_caminho"
        Me.txtFTP_caminho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_caminho.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_caminho.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_caminho.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_caminho.Properties.MaxLength = 200
        Me.txtFTP_caminho.Size = New System.Drawing.Size(722, 24)
        Me.txtFTP_caminho.TabIndex = 4
        'GroupControl39
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl39.Controls.Add(Me.optCompactar)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl39.Location = New System.Drawing.Point(728, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(130, 49)
        Me.GroupControl39.TabIndex = 1
        Me.GroupControl39.Text = "Compactar Imagem"
        'optCompactar
        Me.optCompactar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCompactar.Location = New System.Drawing.Point(2, 22)
        Me.optCompactar.Name = "optCompactar"
        Me.optCompactar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCompactar.Properties.Appearance.Options.UseFont = True
        Me.optCompactar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optCompactar.Size = New System.Drawing.Size(126, 25)
        Me.optCompactar.TabIndex = 2
        'PanelControl6
        Me.PanelControl6.Controls.Add(Me.GroupControl40)
        Me.PanelControl6.Controls.Add(Me.GroupControl41)
        Me.PanelControl6.Controls.Add(Me.GroupControl42)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(860, 49)
        Me.PanelControl6.TabIndex = 0
        'GroupControl40
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl40.Controls.Add(Me.txtFTP_senha)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl40.Location = New System.Drawing.Point(368, 2)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(110, 45)
        Me.GroupControl40.TabIndex = 2
        Me.GroupControl40.Text = "Senha"
        'txtFTP_senha
        Me.txtFTP_senha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_senha.EditValue = ""
        Me.txtFTP_senha.EnterMoveNextControl = True
        Me.txtFTP_senha.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_senha.Name = "txtFTP_senha"
        Me.txtFTP_senha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_senha.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_senha.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_senha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_senha.Properties.MaxLength = 20
        Me.txtFTP_senha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTP_senha.Size = New System.Drawing.Size(106, 24)
        Me.txtFTP_senha.TabIndex = 4
        'GroupControl41
        Me.GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl41.AppearanceCaption.Options.UseFont = True
        Me.GroupControl41.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl41.Controls.Add(Me.txtFTP_usuario)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(251, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(117, 45)
        Me.GroupControl41.TabIndex = 1
        Me.GroupControl41.Text = "Usuário"
        'txtFTP_usuario
        Me.txtFTP_usuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_usuario.EditValue = ""
        Me.txtFTP_usuario.EnterMoveNextControl = True
        Me.txtFTP_usuario.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_usuario.Name = "txtFTP_usuario"
        Me.txtFTP_usuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_usuario.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_usuario.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_usuario.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_usuario.Properties.MaxLength = 30
        Me.txtFTP_usuario.Size = New System.Drawing.Size(113, 24)
        Me.txtFTP_usuario.TabIndex = 4
        'GroupControl42
        Me.GroupControl42.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl42.AppearanceCaption.Options.UseFont = True
        Me.GroupControl42.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl42.Controls.Add(Me.txtFTP_host)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(249, 45)
        Me.GroupControl42.TabIndex = 0
        Me.GroupControl42.Text = "Host"
        'txtFTP_host
        Me.txtFTP_host.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_host.EditValue = ""
        Me.txtFTP_host.EnterMoveNextControl = True
        Me.txtFTP_host.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_host.Name = "txtFTP_host"
        Me.txtFTP_host.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_host.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_host.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_host.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_host.Properties.MaxLength = 50
        Me.txtFTP_host.Size = New System.Drawing.Size(245, 24)
        Me.txtFTP_host.TabIndex = 4
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'frmOutrosParametros
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 720)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOutrosParametros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Outros Parâmetros"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtPrefixoParcelamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.optMargemModeloCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.spMargemRecebimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.optAlteracaoPrecoFechaCaixa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.optImpComprovanteFunc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optEstoque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.optRestricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optPontos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optBaixaRetroativa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.spMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.optAlteraPrecoAuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.optDescontoValeAutomaticoPromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.calDescontoValeAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.spExtensaoVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.spParcelasVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.spDiaVale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spTamanhoMotivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl57.ResumeLayout(False)
        CType(Me.optTransfCaixaMesmoDia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl54.ResumeLayout(False)
        Me.GroupControl54.PerformLayout()
        CType(Me.caldiascupomtroca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.optClienteTroca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.optBuscaClienteNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl55.ResumeLayout(False)
        Me.GroupControl55.PerformLayout()
        CType(Me.spqtddiasmovimentocaixa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        CType(Me.optexibirfotopdv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.spQtdDiasRelatorio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.optImpressaoGerencial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.spTamanhoMotivoVendaEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.optAlteraPrecoTroca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.optOrdemImpressaoCupom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.optUsarCodigoEAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.optTipoExportarGrid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.optDescricaoExtrato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.optDescricaoItemNFE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.spAlertaTransferenciaDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.optTipoTransferenciaAuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GroupControl53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl53.ResumeLayout(False)
        CType(Me.optcustomediaponderada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        CType(Me.optLancaPagarConciliacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.optrecebimentocompleto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.opttiporecebimentocompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl56.ResumeLayout(False)
        CType(Me.optpedcompra_usarultimocusto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.optStatusInicialPedCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerex.ResumeLayout(False)
        CType(Me.txtTesteLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFTP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFTP.ResumeLayout(False)
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.txtFTP_imagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.txtFTP_caminho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.optCompactar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.txtFTP_senha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.txtFTP_usuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.txtFTP_host.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
