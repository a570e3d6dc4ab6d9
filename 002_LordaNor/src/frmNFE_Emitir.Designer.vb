Partial Class frmNFE_Emitir
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_Emitir))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblNatureza = New DevExpress.XtraEditors.LabelControl()
        Me.cmdXML = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEmitir = New DevExpress.XtraEditors.SimpleButton()
        Me.fraSerieNota = New DevExpress.XtraEditors.GroupControl()
        Me.lblSerie = New DevExpress.XtraEditors.LabelControl()
        Me.fraNumeroNota = New DevExpress.XtraEditors.GroupControl()
        Me.lblNota = New DevExpress.XtraEditors.LabelControl()
        Me.cmdConsulta = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCCe = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTAGVelmerex = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRetDocumento = New System.Windows.Forms.RichTextBox()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblXML = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEmissao = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDF = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.txtChaveAcesso = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCodigoRetorno = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraResultado = New DevExpress.XtraEditors.PanelControl()
        Me.fraBotao = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.tabResultado = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraCorrecao = New DevExpress.XtraEditors.GroupControl()
        Me.txtCorrecao = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spSequencia = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraSerieNota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSerieNota.SuspendLayout()
        CType(Me.fraNumeroNota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNumeroNota.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraResultado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraResultado.SuspendLayout()
        CType(Me.fraBotao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBotao.SuspendLayout()
        CType(Me.tabResultado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabResultado.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.fraCorrecao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCorrecao.SuspendLayout()
        CType(Me.txtCorrecao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spSequencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.cmdXML)
        Me.PanelControl1.Controls.Add(Me.cmdEmitir)
        Me.PanelControl1.Controls.Add(Me.fraSerieNota)
        Me.PanelControl1.Controls.Add(Me.fraNumeroNota)
        Me.PanelControl1.Controls.Add(Me.cmdConsulta)
        Me.PanelControl1.Controls.Add(Me.cmdCCe)
        Me.PanelControl1.Controls.Add(Me.cmdTAGVelmerex)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 93)
        Me.PanelControl1.TabIndex = 26
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblNatureza)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(210, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(247, 89)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "Natureza da Operação"
        '
        'lblNatureza
        '
        Me.lblNatureza.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNatureza.Appearance.Options.UseFont = True
        Me.lblNatureza.Appearance.Options.UseTextOptions = True
        Me.lblNatureza.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblNatureza.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblNatureza.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNatureza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNatureza.Location = New System.Drawing.Point(2, 22)
        Me.lblNatureza.Name = "lblNatureza"
        Me.lblNatureza.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNatureza.Size = New System.Drawing.Size(243, 65)
        Me.lblNatureza.TabIndex = 1
        Me.lblNatureza.Text = "999"
        '
        'cmdXML
        '
        Me.cmdXML.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdXML.Appearance.Options.UseFont = True
        Me.cmdXML.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdXML.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdXML.ImageOptions.SvgImage = CType(resources.GetObject("cmdXML.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdXML.Location = New System.Drawing.Point(457, 2)
        Me.cmdXML.Name = "cmdXML"
        Me.cmdXML.Size = New System.Drawing.Size(85, 89)
        Me.cmdXML.TabIndex = 28
        Me.cmdXML.Text = "Ver XML"
        '
        'cmdEmitir
        '
        Me.cmdEmitir.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmitir.Appearance.Options.UseFont = True
        Me.cmdEmitir.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdEmitir.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEmitir.ImageOptions.SvgImage = CType(resources.GetObject("cmdEmitir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEmitir.Location = New System.Drawing.Point(542, 2)
        Me.cmdEmitir.Name = "cmdEmitir"
        Me.cmdEmitir.Size = New System.Drawing.Size(85, 89)
        Me.cmdEmitir.TabIndex = 27
        Me.cmdEmitir.Text = "Emitir"
        '
        'fraSerieNota
        '
        Me.fraSerieNota.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSerieNota.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraSerieNota.AppearanceCaption.Options.UseFont = True
        Me.fraSerieNota.AppearanceCaption.Options.UseForeColor = True
        Me.fraSerieNota.Controls.Add(Me.lblSerie)
        Me.fraSerieNota.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraSerieNota.Location = New System.Drawing.Point(118, 2)
        Me.fraSerieNota.Name = "fraSerieNota"
        Me.fraSerieNota.Size = New System.Drawing.Size(92, 89)
        Me.fraSerieNota.TabIndex = 22
        Me.fraSerieNota.Text = "Série Nota"
        '
        'lblSerie
        '
        Me.lblSerie.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerie.Appearance.Options.UseFont = True
        Me.lblSerie.Appearance.Options.UseTextOptions = True
        Me.lblSerie.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSerie.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSerie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSerie.Location = New System.Drawing.Point(2, 22)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(88, 65)
        Me.lblSerie.TabIndex = 1
        Me.lblSerie.Text = "999"
        '
        'fraNumeroNota
        '
        Me.fraNumeroNota.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNumeroNota.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNumeroNota.AppearanceCaption.Options.UseFont = True
        Me.fraNumeroNota.AppearanceCaption.Options.UseForeColor = True
        Me.fraNumeroNota.Controls.Add(Me.lblNota)
        Me.fraNumeroNota.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraNumeroNota.Location = New System.Drawing.Point(2, 2)
        Me.fraNumeroNota.Name = "fraNumeroNota"
        Me.fraNumeroNota.Size = New System.Drawing.Size(116, 89)
        Me.fraNumeroNota.TabIndex = 20
        Me.fraNumeroNota.Text = "Número Nota"
        '
        'lblNota
        '
        Me.lblNota.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNota.Appearance.Options.UseFont = True
        Me.lblNota.Appearance.Options.UseTextOptions = True
        Me.lblNota.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNota.Location = New System.Drawing.Point(2, 22)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(112, 65)
        Me.lblNota.TabIndex = 0
        Me.lblNota.Text = "999"
        '
        'cmdConsulta
        '
        Me.cmdConsulta.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConsulta.Appearance.Options.UseFont = True
        Me.cmdConsulta.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdConsulta.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConsulta.ImageOptions.SvgImage = CType(resources.GetObject("cmdConsulta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConsulta.Location = New System.Drawing.Point(627, 2)
        Me.cmdConsulta.Name = "cmdConsulta"
        Me.cmdConsulta.Size = New System.Drawing.Size(85, 89)
        Me.cmdConsulta.TabIndex = 2
        Me.cmdConsulta.Text = "Consulta"
        '
        'cmdCCe
        '
        Me.cmdCCe.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCCe.Appearance.Options.UseFont = True
        Me.cmdCCe.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCCe.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCCe.ImageOptions.SvgImage = CType(resources.GetObject("cmdCCe.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCCe.Location = New System.Drawing.Point(712, 2)
        Me.cmdCCe.Name = "cmdCCe"
        Me.cmdCCe.Size = New System.Drawing.Size(85, 89)
        Me.cmdCCe.TabIndex = 29
        Me.cmdCCe.Text = "Emitir CCe"
        '
        'cmdTAGVelmerex
        '
        Me.cmdTAGVelmerex.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTAGVelmerex.Appearance.Options.UseFont = True
        Me.cmdTAGVelmerex.Appearance.Options.UseTextOptions = True
        Me.cmdTAGVelmerex.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTAGVelmerex.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdTAGVelmerex.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTAGVelmerex.ImageOptions.SvgImage = CType(resources.GetObject("cmdTAGVelmerex.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTAGVelmerex.Location = New System.Drawing.Point(797, 2)
        Me.cmdTAGVelmerex.Name = "cmdTAGVelmerex"
        Me.cmdTAGVelmerex.Size = New System.Drawing.Size(85, 89)
        Me.cmdTAGVelmerex.TabIndex = 30
        Me.cmdTAGVelmerex.Text = "TAG Velmerex"
        Me.cmdTAGVelmerex.Visible = False
        '
        'txtRetDocumento
        '
        Me.txtRetDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRetDocumento.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtRetDocumento.Location = New System.Drawing.Point(0, 0)
        Me.txtRetDocumento.Name = "txtRetDocumento"
        Me.txtRetDocumento.Size = New System.Drawing.Size(882, 338)
        Me.txtRetDocumento.TabIndex = 6
        Me.txtRetDocumento.Text = ""
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.MemoEdit1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(2, 214)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(878, 53)
        Me.GroupControl5.TabIndex = 30
        Me.GroupControl5.Text = "Mensagem Retorno"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 22)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Size = New System.Drawing.Size(874, 29)
        Me.MemoEdit1.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.lblXML)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 144)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(878, 70)
        Me.GroupControl6.TabIndex = 34
        Me.GroupControl6.Text = "DownLoad XML"
        '
        'lblXML
        '
        Me.lblXML.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXML.Appearance.Options.UseFont = True
        Me.lblXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblXML.Location = New System.Drawing.Point(12, 36)
        Me.lblXML.Name = "lblXML"
        Me.lblXML.Size = New System.Drawing.Size(169, 21)
        Me.lblXML.TabIndex = 1
        Me.lblXML.Text = "HyperlinkLabelControl2"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.lblEmissao)
        Me.GroupControl7.Controls.Add(Me.lblPDF)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 75)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(878, 69)
        Me.GroupControl7.TabIndex = 33
        Me.GroupControl7.Text = "DownLoad PDF"
        '
        'lblEmissao
        '
        Me.lblEmissao.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmissao.Appearance.Options.UseFont = True
        Me.lblEmissao.Appearance.Options.UseTextOptions = True
        Me.lblEmissao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEmissao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEmissao.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblEmissao.Location = New System.Drawing.Point(757, 22)
        Me.lblEmissao.Name = "lblEmissao"
        Me.lblEmissao.Size = New System.Drawing.Size(119, 45)
        Me.lblEmissao.TabIndex = 1
        Me.lblEmissao.Text = "emissao"
        Me.lblEmissao.Visible = False
        '
        'lblPDF
        '
        Me.lblPDF.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPDF.Appearance.Options.UseFont = True
        Me.lblPDF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPDF.Location = New System.Drawing.Point(12, 36)
        Me.lblPDF.Name = "lblPDF"
        Me.lblPDF.Size = New System.Drawing.Size(169, 21)
        Me.lblPDF.TabIndex = 0
        Me.lblPDF.Text = "HyperlinkLabelControl1"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.txtChaveAcesso)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(751, 69)
        Me.GroupControl8.TabIndex = 32
        Me.GroupControl8.Text = "Chave de Acesso"
        '
        'txtChaveAcesso
        '
        Me.txtChaveAcesso.Location = New System.Drawing.Point(5, 33)
        Me.txtChaveAcesso.Name = "txtChaveAcesso"
        Me.txtChaveAcesso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaveAcesso.Properties.Appearance.Options.UseFont = True
        Me.txtChaveAcesso.Size = New System.Drawing.Size(739, 32)
        Me.txtChaveAcesso.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.lblCodigoRetorno)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl9.Location = New System.Drawing.Point(753, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(123, 69)
        Me.GroupControl9.TabIndex = 35
        Me.GroupControl9.Text = "Código Retorno"
        '
        'lblCodigoRetorno
        '
        Me.lblCodigoRetorno.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigoRetorno.Appearance.Options.UseFont = True
        Me.lblCodigoRetorno.Appearance.Options.UseTextOptions = True
        Me.lblCodigoRetorno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCodigoRetorno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCodigoRetorno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCodigoRetorno.Location = New System.Drawing.Point(2, 22)
        Me.lblCodigoRetorno.Name = "lblCodigoRetorno"
        Me.lblCodigoRetorno.Size = New System.Drawing.Size(119, 45)
        Me.lblCodigoRetorno.TabIndex = 0
        Me.lblCodigoRetorno.Text = "999"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(878, 73)
        Me.PanelControl2.TabIndex = 36
        '
        'fraResultado
        '
        Me.fraResultado.Controls.Add(Me.GroupControl5)
        Me.fraResultado.Controls.Add(Me.fraBotao)
        Me.fraResultado.Controls.Add(Me.GroupControl6)
        Me.fraResultado.Controls.Add(Me.GroupControl7)
        Me.fraResultado.Controls.Add(Me.PanelControl2)
        Me.fraResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraResultado.Location = New System.Drawing.Point(0, 0)
        Me.fraResultado.Name = "fraResultado"
        Me.fraResultado.Size = New System.Drawing.Size(882, 338)
        Me.fraResultado.TabIndex = 38
        '
        'fraBotao
        '
        Me.fraBotao.Controls.Add(Me.SimpleButton6)
        Me.fraBotao.Controls.Add(Me.cmdConfirma)
        Me.fraBotao.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraBotao.Location = New System.Drawing.Point(2, 267)
        Me.fraBotao.Name = "fraBotao"
        Me.fraBotao.Size = New System.Drawing.Size(878, 69)
        Me.fraBotao.TabIndex = 37
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(811, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 20
        Me.SimpleButton6.Text = "Sair"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 19
        Me.cmdConfirma.Text = "Danfe PDF"
        '
        'tabResultado
        '
        Me.tabResultado.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabResultado.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.tabResultado.AppearancePage.Header.Options.UseFont = True
        Me.tabResultado.AppearancePage.Header.Options.UseForeColor = True
        Me.tabResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultado.Location = New System.Drawing.Point(0, 259)
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.SelectedTabPage = Me.XtraTabPage1
        Me.tabResultado.Size = New System.Drawing.Size(884, 364)
        Me.tabResultado.TabIndex = 39
        Me.tabResultado.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.fraResultado)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(882, 338)
        Me.XtraTabPage1.Text = "Resultado"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtRetDocumento)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(882, 338)
        Me.XtraTabPage2.Text = "Retorno Detalhado"
        '
        'fraCorrecao
        '
        Me.fraCorrecao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCorrecao.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCorrecao.AppearanceCaption.Options.UseFont = True
        Me.fraCorrecao.AppearanceCaption.Options.UseForeColor = True
        Me.fraCorrecao.Controls.Add(Me.txtCorrecao)
        Me.fraCorrecao.Controls.Add(Me.PanelControl3)
        Me.fraCorrecao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCorrecao.Location = New System.Drawing.Point(0, 93)
        Me.fraCorrecao.Name = "fraCorrecao"
        Me.fraCorrecao.Size = New System.Drawing.Size(884, 166)
        Me.fraCorrecao.TabIndex = 40
        Me.fraCorrecao.Text = "Correção"
        '
        'txtCorrecao
        '
        Me.txtCorrecao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCorrecao.Location = New System.Drawing.Point(2, 81)
        Me.txtCorrecao.Name = "txtCorrecao"
        Me.txtCorrecao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrecao.Properties.Appearance.Options.UseFont = True
        Me.txtCorrecao.Properties.MaxLength = 1000
        Me.txtCorrecao.Size = New System.Drawing.Size(880, 83)
        Me.txtCorrecao.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl10)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(880, 59)
        Me.PanelControl3.TabIndex = 14
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.spSequencia)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(120, 55)
        Me.GroupControl10.TabIndex = 14
        Me.GroupControl10.Text = "Sequência Evento"
        '
        'spSequencia
        '
        Me.spSequencia.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spSequencia.Location = New System.Drawing.Point(4, 23)
        Me.spSequencia.Name = "spSequencia"
        Me.spSequencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spSequencia.Properties.Appearance.Options.UseFont = True
        Me.spSequencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spSequencia.Properties.DisplayFormat.FormatString = "n0"
        Me.spSequencia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spSequencia.Properties.EditFormat.FormatString = "n0"
        Me.spSequencia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spSequencia.Properties.Mask.EditMask = "n0"
        Me.spSequencia.Properties.MaxLength = 9
        Me.spSequencia.Properties.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.spSequencia.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spSequencia.Size = New System.Drawing.Size(111, 28)
        Me.spSequencia.TabIndex = 0
        '
        'frmNFE_Emitir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 623)
        Me.Controls.Add(Me.tabResultado)
        Me.Controls.Add(Me.fraCorrecao)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_Emitir"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Emitir NFE"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraSerieNota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSerieNota.ResumeLayout(False)
        CType(Me.fraNumeroNota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNumeroNota.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtChaveAcesso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraResultado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraResultado.ResumeLayout(False)
        CType(Me.fraBotao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBotao.ResumeLayout(False)
        CType(Me.tabResultado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabResultado.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.fraCorrecao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCorrecao.ResumeLayout(False)
        CType(Me.txtCorrecao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spSequencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
