Partial Class frmLojasManutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLojasManutencao))
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.controleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.radioPermitetrocadinheiro = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl46 = New DevExpress.XtraEditors.GroupControl()
        Me.spPeriodoRelatorio = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl45 = New DevExpress.XtraEditors.GroupControl()
        Me.radioExibirCasa = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.radioBloqueiaVenda = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.radioBanca = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup5 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup6 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup4 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit8 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit9 = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.optAtacadoDesconto = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl51 = New DevExpress.XtraEditors.GroupControl()
        Me.calAtacadoVLMinimo = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl50 = New DevExpress.XtraEditors.GroupControl()
        Me.spAtacadoQtdMinimo = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.optAtacadoUsar = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.optDeposito = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spVias = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.radioPermitetrocadinheiro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl46.SuspendLayout()
        CType(Me.spPeriodoRelatorio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.radioExibirCasa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.radioBloqueiaVenda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.radioBanca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.CalcEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.optAtacadoDesconto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl51.SuspendLayout()
        CType(Me.calAtacadoVLMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl50.SuspendLayout()
        CType(Me.spAtacadoQtdMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        CType(Me.optAtacadoUsar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        CType(Me.optDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spVias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.TextEdit3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(211, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(701, 53)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Razão Social"
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "razao", True))
        Me.TextEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit3.Properties.MaxLength = 60
        Me.TextEdit3.Size = New System.Drawing.Size(697, 28)
        Me.TextEdit3.TabIndex = 6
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
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.TextEdit2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(144, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(67, 53)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Sigla"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "siglaloja", True))
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit2.Properties.MaxLength = 5
        Me.TextEdit2.Size = New System.Drawing.Size(63, 28)
        Me.TextEdit2.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.TextEdit1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(142, 53)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Fantasia"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "fantasia", True))
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit1.Properties.MaxLength = 12
        Me.TextEdit1.Size = New System.Drawing.Size(138, 28)
        Me.TextEdit1.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton6)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 546)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(914, 69)
        Me.PanelControl3.TabIndex = 48
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(847, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 50
        Me.SimpleButton6.Text = "Cancela"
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
        Me.cmdConfirma.TabIndex = 49
        Me.cmdConfirma.Text = "Confirma"
        '
        'controleBindingSource
        '
        Me.controleBindingSource.DataMember = "controle"
        Me.controleBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl2)
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.GroupControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(914, 57)
        Me.PanelControl5.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl4.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl4.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl4.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl4.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl4.Controls.Add(Me.PanelControl2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 57)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(914, 489)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Configurações"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 87)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(910, 400)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl43)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(908, 360)
        Me.XtraTabPage1.Text = "Operações da Loja"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl47)
        Me.PanelControl8.Controls.Add(Me.GroupControl46)
        Me.PanelControl8.Controls.Add(Me.GroupControl45)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 302)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(908, 57)
        Me.PanelControl8.TabIndex = 49
        '
        'GroupControl47
        '
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl47.Controls.Add(Me.radioPermitetrocadinheiro)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl47.Location = New System.Drawing.Point(586, 2)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(320, 53)
        Me.GroupControl47.TabIndex = 49
        Me.GroupControl47.Text = "Permitir troca de pagamento de/para Dinheiro"
        '
        'radioPermitetrocadinheiro
        '
        Me.radioPermitetrocadinheiro.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "permitetrocadinheiro", True))
        Me.radioPermitetrocadinheiro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioPermitetrocadinheiro.EnterMoveNextControl = True
        Me.radioPermitetrocadinheiro.Location = New System.Drawing.Point(2, 22)
        Me.radioPermitetrocadinheiro.Name = "radioPermitetrocadinheiro"
        Me.radioPermitetrocadinheiro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioPermitetrocadinheiro.Properties.Appearance.Options.UseFont = True
        Me.radioPermitetrocadinheiro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.radioPermitetrocadinheiro.Size = New System.Drawing.Size(316, 29)
        Me.radioPermitetrocadinheiro.TabIndex = 28
        '
        'GroupControl46
        '
        Me.GroupControl46.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl46.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl46.AppearanceCaption.Options.UseFont = True
        Me.GroupControl46.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl46.Controls.Add(Me.spPeriodoRelatorio)
        Me.GroupControl46.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl46.Location = New System.Drawing.Point(292, 2)
        Me.GroupControl46.Name = "GroupControl46"
        Me.GroupControl46.Size = New System.Drawing.Size(294, 53)
        Me.GroupControl46.TabIndex = 48
        Me.GroupControl46.Text = "Meses anteriores para loja consultar vendas"
        '
        'spPeriodoRelatorio
        '
        Me.spPeriodoRelatorio.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "periodorelatorioloja", True))
        Me.spPeriodoRelatorio.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spPeriodoRelatorio.EnterMoveNextControl = True
        Me.spPeriodoRelatorio.Location = New System.Drawing.Point(6, 25)
        Me.spPeriodoRelatorio.Name = "spPeriodoRelatorio"
        Me.spPeriodoRelatorio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spPeriodoRelatorio.Properties.Appearance.Options.UseFont = True
        Me.spPeriodoRelatorio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spPeriodoRelatorio.Properties.DisplayFormat.FormatString = "n0"
        Me.spPeriodoRelatorio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeriodoRelatorio.Properties.EditFormat.FormatString = "n0"
        Me.spPeriodoRelatorio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeriodoRelatorio.Properties.MaskSettings.Set("mask", "n0")
        Me.spPeriodoRelatorio.Properties.MaxLength = 2
        Me.spPeriodoRelatorio.Properties.MaxValue = New Decimal(New Integer() {60, 0, 0, 0})
        Me.spPeriodoRelatorio.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spPeriodoRelatorio.Size = New System.Drawing.Size(144, 24)
        Me.spPeriodoRelatorio.TabIndex = 29
        '
        'GroupControl45
        '
        Me.GroupControl45.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl45.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl45.AppearanceCaption.Options.UseFont = True
        Me.GroupControl45.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl45.Controls.Add(Me.radioExibirCasa)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl45.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(290, 53)
        Me.GroupControl45.TabIndex = 47
        Me.GroupControl45.Text = "Exibir CASA nos relatórios da loja?"
        '
        'radioExibirCasa
        '
        Me.radioExibirCasa.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "exibircasaloja", True))
        Me.radioExibirCasa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioExibirCasa.EnterMoveNextControl = True
        Me.radioExibirCasa.Location = New System.Drawing.Point(2, 22)
        Me.radioExibirCasa.Name = "radioExibirCasa"
        Me.radioExibirCasa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioExibirCasa.Properties.Appearance.Options.UseFont = True
        Me.radioExibirCasa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.radioExibirCasa.Size = New System.Drawing.Size(286, 29)
        Me.radioExibirCasa.TabIndex = 47
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl33)
        Me.PanelControl6.Controls.Add(Me.GroupControl15)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 243)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(908, 59)
        Me.PanelControl6.TabIndex = 3
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl33.Controls.Add(Me.radioBloqueiaVenda)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl33.Location = New System.Drawing.Point(442, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(464, 55)
        Me.GroupControl33.TabIndex = 48
        Me.GroupControl33.Text = "Bloqueia Venda se não disponível em Estoque?"
        '
        'radioBloqueiaVenda
        '
        Me.radioBloqueiaVenda.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "bloqueiavenda", True))
        Me.radioBloqueiaVenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioBloqueiaVenda.EnterMoveNextControl = True
        Me.radioBloqueiaVenda.Location = New System.Drawing.Point(2, 22)
        Me.radioBloqueiaVenda.Name = "radioBloqueiaVenda"
        Me.radioBloqueiaVenda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBloqueiaVenda.Properties.Appearance.Options.UseFont = True
        Me.radioBloqueiaVenda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem("X", "Se Internet ok")})
        Me.radioBloqueiaVenda.Size = New System.Drawing.Size(460, 31)
        Me.radioBloqueiaVenda.TabIndex = 47
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.radioBanca)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(440, 55)
        Me.GroupControl15.TabIndex = 46
        Me.GroupControl15.Text = "Necessário Autorização para criar promoções ?"
        '
        'radioBanca
        '
        Me.radioBanca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radioBanca.EnterMoveNextControl = True
        Me.radioBanca.Location = New System.Drawing.Point(2, 22)
        Me.radioBanca.Name = "radioBanca"
        Me.radioBanca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBanca.Properties.Appearance.Options.UseFont = True
        Me.radioBanca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sim")})
        Me.radioBanca.Size = New System.Drawing.Size(436, 31)
        Me.radioBanca.TabIndex = 47
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl20)
        Me.PanelControl4.Controls.Add(Me.GroupControl16)
        Me.PanelControl4.Controls.Add(Me.GroupControl18)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 160)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(908, 83)
        Me.PanelControl4.TabIndex = 2
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl20.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl20.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl20.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl20.Controls.Add(Me.GroupControl21)
        Me.GroupControl20.Controls.Add(Me.RadioGroup5)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(586, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(320, 79)
        Me.GroupControl20.TabIndex = 38
        Me.GroupControl20.Text = "Correção na data da operação de caixa (FALSE)"
        Me.GroupControl20.Visible = False
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.SpinEdit5)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl21.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(112, 52)
        Me.GroupControl21.TabIndex = 40
        Me.GroupControl21.Text = "Qtd. Dias"
        '
        'SpinEdit5
        '
        Me.SpinEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_corrigirdata", True))
        Me.SpinEdit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit5.EnterMoveNextControl = True
        Me.SpinEdit5.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit5.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit5.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit5.Properties.Mask.EditMask = "n0"
        Me.SpinEdit5.Properties.MaxLength = 2
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit5.Size = New System.Drawing.Size(108, 28)
        Me.SpinEdit5.TabIndex = 41
        '
        'RadioGroup5
        '
        Me.RadioGroup5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup5.EnterMoveNextControl = True
        Me.RadioGroup5.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup5.Name = "RadioGroup5"
        Me.RadioGroup5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup5.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup5.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup5.TabIndex = 39
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl16.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl16.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl16.Controls.Add(Me.GroupControl17)
        Me.GroupControl16.Controls.Add(Me.RadioGroup6)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(292, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(294, 79)
        Me.GroupControl16.TabIndex = 42
        Me.GroupControl16.Text = "Excluir Lançamento de Notas"
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.SpinEdit6)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl17.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(86, 52)
        Me.GroupControl17.TabIndex = 44
        Me.GroupControl17.Text = "Qtd. Dias"
        '
        'SpinEdit6
        '
        Me.SpinEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_excluirnota", True))
        Me.SpinEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit6.EnterMoveNextControl = True
        Me.SpinEdit6.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit6.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit6.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.Mask.EditMask = "n0"
        Me.SpinEdit6.Properties.MaxLength = 2
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit6.Size = New System.Drawing.Size(82, 28)
        Me.SpinEdit6.TabIndex = 45
        '
        'RadioGroup6
        '
        Me.RadioGroup6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup6.EnterMoveNextControl = True
        Me.RadioGroup6.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup6.Name = "RadioGroup6"
        Me.RadioGroup6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup6.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup6.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup6.TabIndex = 43
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl18.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl18.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl18.Controls.Add(Me.GroupControl19)
        Me.GroupControl18.Controls.Add(Me.RadioGroup4)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(290, 79)
        Me.GroupControl18.TabIndex = 34
        Me.GroupControl18.Text = "Transferir lançamento de um caixa para outro"
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.Controls.Add(Me.SpinEdit4)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl19.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(82, 52)
        Me.GroupControl19.TabIndex = 36
        Me.GroupControl19.Text = "Qtd. Dias"
        '
        'SpinEdit4
        '
        Me.SpinEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_transferircaixa", True))
        Me.SpinEdit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit4.EnterMoveNextControl = True
        Me.SpinEdit4.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit4.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit4.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Properties.Mask.EditMask = "n0"
        Me.SpinEdit4.Properties.MaxLength = 2
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit4.Size = New System.Drawing.Size(78, 28)
        Me.SpinEdit4.TabIndex = 37
        '
        'RadioGroup4
        '
        Me.RadioGroup4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup4.EnterMoveNextControl = True
        Me.RadioGroup4.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup4.Name = "RadioGroup4"
        Me.RadioGroup4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup4.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup4.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup4.TabIndex = 35
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl13)
        Me.PanelControl1.Controls.Add(Me.GroupControl8)
        Me.PanelControl1.Controls.Add(Me.GroupControl24)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 77)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(908, 83)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl13.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl13.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl13.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl13.Controls.Add(Me.GroupControl14)
        Me.GroupControl13.Controls.Add(Me.RadioGroup3)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl13.Location = New System.Drawing.Point(586, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(320, 79)
        Me.GroupControl13.TabIndex = 29
        Me.GroupControl13.Text = "Reabertura de Caixa (FALSE)"
        Me.GroupControl13.Visible = False
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.SpinEdit3)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl14.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(112, 52)
        Me.GroupControl14.TabIndex = 32
        Me.GroupControl14.Text = "Qtd. Dias"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_reabertura", True))
        Me.SpinEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.EnterMoveNextControl = True
        Me.SpinEdit3.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit3.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit3.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Properties.Mask.EditMask = "n0"
        Me.SpinEdit3.Properties.MaxLength = 2
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit3.Size = New System.Drawing.Size(108, 28)
        Me.SpinEdit3.TabIndex = 32
        '
        'RadioGroup3
        '
        Me.RadioGroup3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup3.EnterMoveNextControl = True
        Me.RadioGroup3.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup3.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup3.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup3.TabIndex = 31
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl8.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl8.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl8.Controls.Add(Me.GroupControl9)
        Me.GroupControl8.Controls.Add(Me.RadioGroup2)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(292, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(294, 79)
        Me.GroupControl8.TabIndex = 25
        Me.GroupControl8.Text = "Cancelamento de Operações de Caixa"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.SpinEdit2)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(86, 52)
        Me.GroupControl9.TabIndex = 28
        Me.GroupControl9.Text = "Qtd. Dias"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_cancelamento", True))
        Me.SpinEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.EnterMoveNextControl = True
        Me.SpinEdit2.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.Mask.EditMask = "n0"
        Me.SpinEdit2.Properties.MaxLength = 2
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit2.Size = New System.Drawing.Size(82, 28)
        Me.SpinEdit2.TabIndex = 28
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup2.EnterMoveNextControl = True
        Me.RadioGroup2.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup2.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup2.TabIndex = 27
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl24.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl24.CaptionImageOptions.Image = My.Resources.Resources.altura22
        Me.GroupControl24.Controls.Add(Me.GroupControl25)
        Me.GroupControl24.Controls.Add(Me.RadioGroup1)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl24.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(290, 79)
        Me.GroupControl24.TabIndex = 21
        Me.GroupControl24.Text = "Alteração na Forma de Pagamento e Vendedor"
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.SpinEdit1)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(206, 25)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(82, 52)
        Me.GroupControl25.TabIndex = 23
        Me.GroupControl25.Text = "Qtd. Dias"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "dias_alteracao", True))
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.EnterMoveNextControl = True
        Me.SpinEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(78, 28)
        Me.SpinEdit1.TabIndex = 24
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioGroup1.EnterMoveNextControl = True
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 25)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Não Permitir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Liberar até:")})
        Me.RadioGroup1.Properties.Name = "RadioGroup1"
        Me.RadioGroup1.Size = New System.Drawing.Size(204, 52)
        Me.RadioGroup1.TabIndex = 22
        '
        'GroupControl43
        '
        Me.GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl43.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl43.AppearanceCaption.Options.UseFont = True
        Me.GroupControl43.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl43.Controls.Add(Me.GroupControl22)
        Me.GroupControl43.Controls.Add(Me.GroupControl44)
        Me.GroupControl43.Controls.Add(Me.GroupControl5)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl43.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(908, 77)
        Me.GroupControl43.TabIndex = 0
        Me.GroupControl43.Text = "Descontos"
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.CalcEdit8)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(586, 22)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(317, 53)
        Me.GroupControl22.TabIndex = 3
        Me.GroupControl22.Text = "% de Desconto V. Mercadoria"
        '
        'CalcEdit8
        '
        Me.CalcEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "descontovm", True))
        Me.CalcEdit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalcEdit8.EnterMoveNextControl = True
        Me.CalcEdit8.Location = New System.Drawing.Point(2, 22)
        Me.CalcEdit8.Name = "CalcEdit8"
        Me.CalcEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit8.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit8.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit8.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit8.Properties.Mask.EditMask = "n2"
        Me.CalcEdit8.Properties.MaxLength = 5
        Me.CalcEdit8.Size = New System.Drawing.Size(313, 28)
        Me.CalcEdit8.TabIndex = 20
        '
        'GroupControl44
        '
        Me.GroupControl44.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl44.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl44.AppearanceCaption.Options.UseFont = True
        Me.GroupControl44.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl44.Controls.Add(Me.CalcEdit9)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl44.Location = New System.Drawing.Point(292, 22)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(294, 53)
        Me.GroupControl44.TabIndex = 2
        Me.GroupControl44.Text = "% de Desconto Supervisor"
        '
        'CalcEdit9
        '
        Me.CalcEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "descontosupervisor", True))
        Me.CalcEdit9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalcEdit9.EnterMoveNextControl = True
        Me.CalcEdit9.Location = New System.Drawing.Point(2, 22)
        Me.CalcEdit9.Name = "CalcEdit9"
        Me.CalcEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit9.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit9.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit9.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit9.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit9.Properties.Mask.EditMask = "n2"
        Me.CalcEdit9.Properties.MaxLength = 5
        Me.CalcEdit9.Size = New System.Drawing.Size(290, 28)
        Me.CalcEdit9.TabIndex = 12
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.CalcEdit1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(290, 53)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "% de Desconto Gerente"
        '
        'CalcEdit1
        '
        Me.CalcEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "desconto", True))
        Me.CalcEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(2, 22)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Properties.MaxLength = 5
        Me.CalcEdit1.Size = New System.Drawing.Size(286, 28)
        Me.CalcEdit1.TabIndex = 12
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(908, 360)
        Me.XtraTabPage3.Text = "Atacado"
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl52)
        Me.PanelControl9.Controls.Add(Me.GroupControl51)
        Me.PanelControl9.Controls.Add(Me.GroupControl50)
        Me.PanelControl9.Controls.Add(Me.GroupControl49)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(908, 71)
        Me.PanelControl9.TabIndex = 21
        '
        'GroupControl52
        '
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl52.Controls.Add(Me.optAtacadoDesconto)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl52.Location = New System.Drawing.Point(677, 2)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(225, 67)
        Me.GroupControl52.TabIndex = 20
        Me.GroupControl52.Text = "Permitir desconto do Gerente"
        '
        'optAtacadoDesconto
        '
        Me.optAtacadoDesconto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "atacado_desconto", True))
        Me.optAtacadoDesconto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAtacadoDesconto.EnterMoveNextControl = True
        Me.optAtacadoDesconto.Location = New System.Drawing.Point(2, 22)
        Me.optAtacadoDesconto.Name = "optAtacadoDesconto"
        Me.optAtacadoDesconto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAtacadoDesconto.Properties.Appearance.Options.UseFont = True
        Me.optAtacadoDesconto.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optAtacadoDesconto.Size = New System.Drawing.Size(221, 43)
        Me.optAtacadoDesconto.TabIndex = 44
        '
        'GroupControl51
        '
        Me.GroupControl51.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl51.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl51.AppearanceCaption.Options.UseFont = True
        Me.GroupControl51.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl51.Controls.Add(Me.calAtacadoVLMinimo)
        Me.GroupControl51.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl51.Location = New System.Drawing.Point(452, 2)
        Me.GroupControl51.Name = "GroupControl51"
        Me.GroupControl51.Size = New System.Drawing.Size(225, 67)
        Me.GroupControl51.TabIndex = 19
        Me.GroupControl51.Text = "Valor Mínimo da Venda"
        '
        'calAtacadoVLMinimo
        '
        Me.calAtacadoVLMinimo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "atacado_vlminimo", True))
        Me.calAtacadoVLMinimo.EnterMoveNextControl = True
        Me.calAtacadoVLMinimo.Location = New System.Drawing.Point(6, 31)
        Me.calAtacadoVLMinimo.Name = "calAtacadoVLMinimo"
        Me.calAtacadoVLMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calAtacadoVLMinimo.Properties.Appearance.Options.UseFont = True
        Me.calAtacadoVLMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAtacadoVLMinimo.Properties.DisplayFormat.FormatString = "n2"
        Me.calAtacadoVLMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calAtacadoVLMinimo.Properties.EditFormat.FormatString = "n2"
        Me.calAtacadoVLMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calAtacadoVLMinimo.Properties.Mask.EditMask = "n2"
        Me.calAtacadoVLMinimo.Properties.MaxLength = 8
        Me.calAtacadoVLMinimo.Size = New System.Drawing.Size(213, 28)
        Me.calAtacadoVLMinimo.TabIndex = 13
        '
        'GroupControl50
        '
        Me.GroupControl50.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl50.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl50.AppearanceCaption.Options.UseFont = True
        Me.GroupControl50.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl50.Controls.Add(Me.spAtacadoQtdMinimo)
        Me.GroupControl50.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl50.Location = New System.Drawing.Point(227, 2)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(225, 67)
        Me.GroupControl50.TabIndex = 18
        Me.GroupControl50.Text = "Qtd. Mínima de Peças"
        '
        'spAtacadoQtdMinimo
        '
        Me.spAtacadoQtdMinimo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "atacado_qtdminimo", True))
        Me.spAtacadoQtdMinimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spAtacadoQtdMinimo.EnterMoveNextControl = True
        Me.spAtacadoQtdMinimo.Location = New System.Drawing.Point(6, 31)
        Me.spAtacadoQtdMinimo.Name = "spAtacadoQtdMinimo"
        Me.spAtacadoQtdMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spAtacadoQtdMinimo.Properties.Appearance.Options.UseFont = True
        Me.spAtacadoQtdMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spAtacadoQtdMinimo.Properties.DisplayFormat.FormatString = "n0"
        Me.spAtacadoQtdMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAtacadoQtdMinimo.Properties.EditFormat.FormatString = "n0"
        Me.spAtacadoQtdMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAtacadoQtdMinimo.Properties.Mask.EditMask = "n0"
        Me.spAtacadoQtdMinimo.Properties.MaxLength = 3
        Me.spAtacadoQtdMinimo.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spAtacadoQtdMinimo.Size = New System.Drawing.Size(213, 28)
        Me.spAtacadoQtdMinimo.TabIndex = 18
        '
        'GroupControl49
        '
        Me.GroupControl49.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl49.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl49.AppearanceCaption.Options.UseFont = True
        Me.GroupControl49.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl49.Controls.Add(Me.optAtacadoUsar)
        Me.GroupControl49.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl49.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(225, 67)
        Me.GroupControl49.TabIndex = 11
        Me.GroupControl49.Text = "Usar configurações de Atacado"
        '
        'optAtacadoUsar
        '
        Me.optAtacadoUsar.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "atacado_usar", True))
        Me.optAtacadoUsar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAtacadoUsar.Location = New System.Drawing.Point(2, 22)
        Me.optAtacadoUsar.Name = "optAtacadoUsar"
        Me.optAtacadoUsar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAtacadoUsar.Properties.Appearance.Options.UseFont = True
        Me.optAtacadoUsar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optAtacadoUsar.Size = New System.Drawing.Size(221, 43)
        Me.optAtacadoUsar.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl48)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Controls.Add(Me.GroupControl11)
        Me.PanelControl2.Controls.Add(Me.GroupControl12)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 35)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(910, 52)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl48
        '
        Me.GroupControl48.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl48.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl48.AppearanceCaption.Options.UseFont = True
        Me.GroupControl48.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl48.Controls.Add(Me.optDeposito)
        Me.GroupControl48.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl48.Location = New System.Drawing.Point(739, 2)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(169, 48)
        Me.GroupControl48.TabIndex = 18
        Me.GroupControl48.Text = "Centro de Distribuição"
        '
        'optDeposito
        '
        Me.optDeposito.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "deposito", True))
        Me.optDeposito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optDeposito.EnterMoveNextControl = True
        Me.optDeposito.Location = New System.Drawing.Point(2, 22)
        Me.optDeposito.Name = "optDeposito"
        Me.optDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDeposito.Properties.Appearance.Options.UseFont = True
        Me.optDeposito.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optDeposito.Size = New System.Drawing.Size(165, 24)
        Me.optDeposito.TabIndex = 44
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.spVias)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(499, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(104, 48)
        Me.GroupControl10.TabIndex = 17
        Me.GroupControl10.Text = "Qtd. de Vias"
        '
        'spVias
        '
        Me.spVias.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.LojaBindingSource, "vias_pedido", True))
        Me.spVias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spVias.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spVias.EnterMoveNextControl = True
        Me.spVias.Location = New System.Drawing.Point(2, 22)
        Me.spVias.Name = "spVias"
        Me.spVias.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spVias.Properties.Appearance.Options.UseFont = True
        Me.spVias.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spVias.Properties.DisplayFormat.FormatString = "n0"
        Me.spVias.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spVias.Properties.EditFormat.FormatString = "n0"
        Me.spVias.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spVias.Properties.Mask.EditMask = "n0"
        Me.spVias.Properties.MaxLength = 1
        Me.spVias.Properties.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.spVias.Size = New System.Drawing.Size(100, 24)
        Me.spVias.TabIndex = 18
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.TextEdit10)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(306, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(193, 48)
        Me.GroupControl11.TabIndex = 15
        Me.GroupControl11.Text = "Sub Título Pedido do Cliente"
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "subtitulo_pedido", True))
        Me.TextEdit10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit10.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit10.Properties.MaxLength = 20
        Me.TextEdit10.Size = New System.Drawing.Size(189, 24)
        Me.TextEdit10.TabIndex = 16
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.TextEdit11)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(142, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(164, 48)
        Me.GroupControl12.TabIndex = 13
        Me.GroupControl12.Text = "Título Pedido do Cliente"
        '
        'TextEdit11
        '
        Me.TextEdit11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "titulo_pedido", True))
        Me.TextEdit11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit11.EditValue = ""
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit11.Properties.MaxLength = 20
        Me.TextEdit11.Size = New System.Drawing.Size(160, 24)
        Me.TextEdit11.TabIndex = 14
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.TextEdit6)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(140, 48)
        Me.GroupControl6.TabIndex = 9
        Me.GroupControl6.Text = "Título na Etiqueta"
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "nomeetiqueta", True))
        Me.TextEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 10
        Me.TextEdit6.Size = New System.Drawing.Size(136, 24)
        Me.TextEdit6.TabIndex = 10
        '
        'frmLojasManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 615)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl3)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LojaBindingSource, "fantasia", True))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLojasManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lojas"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.radioPermitetrocadinheiro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        CType(Me.spPeriodoRelatorio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.radioExibirCasa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.radioBloqueiaVenda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.radioBanca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.CalcEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.CalcEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.optAtacadoDesconto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.calAtacadoVLMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.spAtacadoQtdMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        CType(Me.optAtacadoUsar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.optDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spVias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
