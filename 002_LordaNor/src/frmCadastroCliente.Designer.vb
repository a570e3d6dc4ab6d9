Partial Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroCliente))
        Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
        Me.fraCPFCNPJ = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAvancar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraDocs = New DevExpress.XtraEditors.PanelControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.optPessoa = New DevExpress.XtraEditors.RadioGroup()
        Me.fraDataCadastro = New DevExpress.XtraEditors.GroupControl()
        Me.lblDataCadastro = New DevExpress.XtraEditors.LabelControl()
        Me.fraNome = New DevExpress.XtraEditors.GroupControl()
        Me.txtNome = New DevExpress.XtraEditors.TextEdit()
        Me.fraCampos1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraDiaMes = New DevExpress.XtraEditors.GroupControl()
        Me.txtDiaMes = New DevExpress.XtraEditors.TextEdit()
        Me.fraNascimento = New DevExpress.XtraEditors.GroupControl()
        Me.dtNascimento = New DevExpress.XtraEditors.DateEdit()
        Me.fraEcivil = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEcivil = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientesecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes1 = New LordaNor.dsClientes()
        Me.fraSexo = New DevExpress.XtraEditors.GroupControl()
        Me.cmbSexo = New DevExpress.XtraEditors.LookUpEdit()
        Me.AsexoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraCampos2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraGrupo2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGrupo2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Clientesgrupo2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraGrupo1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGrupo1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Clientesgrupo1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraCampos3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoneCom = New DevExpress.XtraEditors.GroupControl()
        Me.txtFoneCom = New DevExpress.XtraEditors.TextEdit()
        Me.fraFoneRes = New DevExpress.XtraEditors.GroupControl()
        Me.txtFoneRes = New DevExpress.XtraEditors.TextEdit()
        Me.fraCelular = New DevExpress.XtraEditors.GroupControl()
        Me.txtFoneCel = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.fraEndereco = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEstado = New DevExpress.XtraEditors.LookUpEdit()
        Me.AestadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipoLogradouro = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit()
        Me.fraObservacoes = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.fraEmail = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        CType(Me.fraCPFCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPFCNPJ.SuspendLayout()
        CType(Me.fraDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDocs.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDataCadastro.SuspendLayout()
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNome.SuspendLayout()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCampos1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos1.SuspendLayout()
        CType(Me.fraDiaMes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDiaMes.SuspendLayout()
        CType(Me.txtDiaMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNascimento.SuspendLayout()
        CType(Me.dtNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtNascimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEcivil.SuspendLayout()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSexo.SuspendLayout()
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCampos2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos2.SuspendLayout()
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo2.SuspendLayout()
        CType(Me.cmbGrupo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo1.SuspendLayout()
        CType(Me.cmbGrupo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos3.SuspendLayout()
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneCom.SuspendLayout()
        CType(Me.txtFoneCom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneRes.SuspendLayout()
        CType(Me.txtFoneRes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCelular.SuspendLayout()
        CType(Me.txtFoneCel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEndereco.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraObservacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraObservacoes.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEmail.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTopo
        '
        Me.fraTopo.Controls.Add(Me.fraCPFCNPJ)
        Me.fraTopo.Controls.Add(Me.fraDataCadastro)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(2, 2)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(622, 52)
        Me.fraTopo.TabIndex = 0
        '
        'fraCPFCNPJ
        '
        Me.fraCPFCNPJ.Controls.Add(Me.cmdAvancar)
        Me.fraCPFCNPJ.Controls.Add(Me.fraDocs)
        Me.fraCPFCNPJ.Controls.Add(Me.optPessoa)
        Me.fraCPFCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCPFCNPJ.Location = New System.Drawing.Point(2, 2)
        Me.fraCPFCNPJ.Name = "fraCPFCNPJ"
        Me.fraCPFCNPJ.Size = New System.Drawing.Size(464, 48)
        Me.fraCPFCNPJ.TabIndex = 0
        '
        'cmdAvancar
        '
        Me.cmdAvancar.Appearance.Options.UseTextOptions = True
        Me.cmdAvancar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAvancar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAvancar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAvancar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAvancar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvancar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvancar.Location = New System.Drawing.Point(383, 2)
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.Size = New System.Drawing.Size(40, 44)
        Me.cmdAvancar.TabIndex = 2
        '
        'fraDocs
        '
        Me.fraDocs.Controls.Add(Me.txtCPF)
        Me.fraDocs.Controls.Add(Me.txtCNPJ)
        Me.fraDocs.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDocs.Location = New System.Drawing.Point(156, 2)
        Me.fraDocs.Name = "fraDocs"
        Me.fraDocs.Size = New System.Drawing.Size(227, 44)
        Me.fraDocs.TabIndex = 0
        '
        'txtCPF
        '
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(5, 6)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseBackColor = True
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(161, 34)
        Me.txtCPF.TabIndex = 0
        '
        'txtCNPJ
        '
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(5, 6)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseBackColor = True
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCNPJ.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCNPJ.Properties.MaskSettings.Set("mask", "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}")
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(216, 34)
        Me.txtCNPJ.TabIndex = 1
        '
        'optPessoa
        '
        Me.optPessoa.Dock = System.Windows.Forms.DockStyle.Left
        Me.optPessoa.Location = New System.Drawing.Point(2, 2)
        Me.optPessoa.Name = "optPessoa"
        Me.optPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPessoa.Properties.Appearance.Options.UseFont = True
        Me.optPessoa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "CNPJ")})
        Me.optPessoa.Size = New System.Drawing.Size(154, 44)
        Me.optPessoa.TabIndex = 3
        '
        'fraDataCadastro
        '
        Me.fraDataCadastro.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.fraDataCadastro.Appearance.Options.UseBackColor = True
        Me.fraDataCadastro.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDataCadastro.AppearanceCaption.Options.UseFont = True
        Me.fraDataCadastro.AppearanceCaption.Options.UseTextOptions = True
        Me.fraDataCadastro.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fraDataCadastro.Controls.Add(Me.lblDataCadastro)
        Me.fraDataCadastro.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraDataCadastro.Location = New System.Drawing.Point(466, 2)
        Me.fraDataCadastro.Name = "fraDataCadastro"
        Me.fraDataCadastro.Size = New System.Drawing.Size(154, 48)
        Me.fraDataCadastro.TabIndex = 5
        Me.fraDataCadastro.Text = "Última Atualização"
        '
        'lblDataCadastro
        '
        Me.lblDataCadastro.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCadastro.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblDataCadastro.Appearance.Options.UseFont = True
        Me.lblDataCadastro.Appearance.Options.UseForeColor = True
        Me.lblDataCadastro.Appearance.Options.UseTextOptions = True
        Me.lblDataCadastro.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDataCadastro.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDataCadastro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDataCadastro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDataCadastro.Location = New System.Drawing.Point(2, 22)
        Me.lblDataCadastro.Name = "lblDataCadastro"
        Me.lblDataCadastro.Size = New System.Drawing.Size(150, 24)
        Me.lblDataCadastro.TabIndex = 0
        Me.lblDataCadastro.Text = "NOVO CLIENTE"
        '
        'fraNome
        '
        Me.fraNome.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNome.AppearanceCaption.Options.UseFont = True
        Me.fraNome.Controls.Add(Me.txtNome)
        Me.fraNome.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNome.Location = New System.Drawing.Point(2, 54)
        Me.fraNome.Name = "fraNome"
        Me.fraNome.Size = New System.Drawing.Size(622, 50)
        Me.fraNome.TabIndex = 1
        Me.fraNome.Text = "Nome"
        '
        'txtNome
        '
        Me.txtNome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNome.EditValue = ""
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(2, 22)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Properties.Appearance.Options.UseFont = True
        Me.txtNome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Properties.MaxLength = 60
        Me.txtNome.Size = New System.Drawing.Size(618, 28)
        Me.txtNome.TabIndex = 0
        '
        'fraCampos1
        '
        Me.fraCampos1.Controls.Add(Me.fraDiaMes)
        Me.fraCampos1.Controls.Add(Me.fraNascimento)
        Me.fraCampos1.Controls.Add(Me.fraEcivil)
        Me.fraCampos1.Controls.Add(Me.fraSexo)
        Me.fraCampos1.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos1.Location = New System.Drawing.Point(2, 104)
        Me.fraCampos1.Name = "fraCampos1"
        Me.fraCampos1.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos1.TabIndex = 2
        '
        'fraDiaMes
        '
        Me.fraDiaMes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDiaMes.AppearanceCaption.Options.UseFont = True
        Me.fraDiaMes.Controls.Add(Me.txtDiaMes)
        Me.fraDiaMes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDiaMes.Location = New System.Drawing.Point(466, 2)
        Me.fraDiaMes.Name = "fraDiaMes"
        Me.fraDiaMes.Size = New System.Drawing.Size(154, 46)
        Me.fraDiaMes.TabIndex = 5
        Me.fraDiaMes.Text = "Dia/Mês Aniversário"
        '
        'txtDiaMes
        '
        Me.txtDiaMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDiaMes.EnterMoveNextControl = True
        Me.txtDiaMes.Location = New System.Drawing.Point(2, 22)
        Me.txtDiaMes.Name = "txtDiaMes"
        Me.txtDiaMes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiaMes.Properties.Appearance.Options.UseFont = True
        Me.txtDiaMes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDiaMes.Properties.Mask.EditMask = "\d\d/\d\d"
        Me.txtDiaMes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtDiaMes.Properties.MaxLength = 20
        Me.txtDiaMes.Size = New System.Drawing.Size(150, 24)
        Me.txtDiaMes.TabIndex = 3
        '
        'fraNascimento
        '
        Me.fraNascimento.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNascimento.AppearanceCaption.Options.UseFont = True
        Me.fraNascimento.Controls.Add(Me.dtNascimento)
        Me.fraNascimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraNascimento.Location = New System.Drawing.Point(312, 2)
        Me.fraNascimento.Name = "fraNascimento"
        Me.fraNascimento.Size = New System.Drawing.Size(154, 46)
        Me.fraNascimento.TabIndex = 4
        Me.fraNascimento.Text = "Data Nascimento"
        '
        'dtNascimento
        '
        Me.dtNascimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtNascimento.EditValue = Nothing
        Me.dtNascimento.EnterMoveNextControl = True
        Me.dtNascimento.Location = New System.Drawing.Point(2, 22)
        Me.dtNascimento.Name = "dtNascimento"
        Me.dtNascimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtNascimento.Properties.Appearance.Options.UseFont = True
        Me.dtNascimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtNascimento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtNascimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtNascimento.Size = New System.Drawing.Size(150, 24)
        Me.dtNascimento.TabIndex = 7
        '
        'fraEcivil
        '
        Me.fraEcivil.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEcivil.AppearanceCaption.Options.UseFont = True
        Me.fraEcivil.Controls.Add(Me.cmbEcivil)
        Me.fraEcivil.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEcivil.Location = New System.Drawing.Point(157, 2)
        Me.fraEcivil.Name = "fraEcivil"
        Me.fraEcivil.Size = New System.Drawing.Size(155, 46)
        Me.fraEcivil.TabIndex = 3
        Me.fraEcivil.Text = "Estado Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEcivil.EnterMoveNextControl = True
        Me.cmbEcivil.Location = New System.Drawing.Point(2, 22)
        Me.cmbEcivil.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEcivil.Properties.Appearance.Options.UseFont = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEcivil.Properties.DataSource = Me.ClientesecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.DropDownRows = 10
        Me.cmbEcivil.Properties.NullText = ""
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Size = New System.Drawing.Size(151, 24)
        Me.cmbEcivil.TabIndex = 5
        '
        'ClientesecivilBindingSource
        '
        Me.ClientesecivilBindingSource.DataMember = "clientes_ecivil"
        Me.ClientesecivilBindingSource.DataSource = Me.DsClientes1
        '
        'DsClientes1
        '
        Me.DsClientes1.DataSetName = "dsClientes"
        Me.DsClientes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraSexo
        '
        Me.fraSexo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSexo.AppearanceCaption.Options.UseFont = True
        Me.fraSexo.Controls.Add(Me.cmbSexo)
        Me.fraSexo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraSexo.Location = New System.Drawing.Point(2, 2)
        Me.fraSexo.Name = "fraSexo"
        Me.fraSexo.Size = New System.Drawing.Size(155, 46)
        Me.fraSexo.TabIndex = 2
        Me.fraSexo.Text = "Gênero"
        '
        'cmbSexo
        '
        Me.cmbSexo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSexo.EnterMoveNextControl = True
        Me.cmbSexo.Location = New System.Drawing.Point(2, 22)
        Me.cmbSexo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSexo.Name = "cmbSexo"
        Me.cmbSexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSexo.Properties.Appearance.Options.UseFont = True
        Me.cmbSexo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSexo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbSexo.Properties.DataSource = Me.AsexoBindingSource
        Me.cmbSexo.Properties.DisplayMember = "descricao"
        Me.cmbSexo.Properties.NullText = ""
        Me.cmbSexo.Properties.ValueMember = "codigo"
        Me.cmbSexo.Size = New System.Drawing.Size(151, 24)
        Me.cmbSexo.TabIndex = 11
        '
        'AsexoBindingSource
        '
        Me.AsexoBindingSource.DataMember = "a_sexo"
        Me.AsexoBindingSource.DataSource = Me.DsClientes1
        '
        'fraCampos2
        '
        Me.fraCampos2.Controls.Add(Me.fraGrupo2)
        Me.fraCampos2.Controls.Add(Me.fraGrupo1)
        Me.fraCampos2.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos2.Location = New System.Drawing.Point(2, 154)
        Me.fraCampos2.Name = "fraCampos2"
        Me.fraCampos2.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos2.TabIndex = 3
        '
        'fraGrupo2
        '
        Me.fraGrupo2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo2.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo2.Controls.Add(Me.cmbGrupo2)
        Me.fraGrupo2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo2.Location = New System.Drawing.Point(312, 2)
        Me.fraGrupo2.Name = "fraGrupo2"
        Me.fraGrupo2.Size = New System.Drawing.Size(308, 46)
        Me.fraGrupo2.TabIndex = 3
        Me.fraGrupo2.Text = "Grupo 2"
        '
        'cmbGrupo2
        '
        Me.cmbGrupo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbGrupo2.EnterMoveNextControl = True
        Me.cmbGrupo2.Location = New System.Drawing.Point(2, 22)
        Me.cmbGrupo2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbGrupo2.Name = "cmbGrupo2"
        Me.cmbGrupo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupo2.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupo2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbGrupo2.Properties.DataSource = Me.Clientesgrupo2BindingSource
        Me.cmbGrupo2.Properties.DisplayMember = "descricao"
        Me.cmbGrupo2.Properties.DropDownRows = 10
        Me.cmbGrupo2.Properties.NullText = ""
        Me.cmbGrupo2.Properties.ValueMember = "codigo"
        Me.cmbGrupo2.Size = New System.Drawing.Size(304, 24)
        Me.cmbGrupo2.TabIndex = 6
        '
        'Clientesgrupo2BindingSource
        '
        Me.Clientesgrupo2BindingSource.DataMember = "clientes_grupo2"
        Me.Clientesgrupo2BindingSource.DataSource = Me.DsClientes1
        '
        'fraGrupo1
        '
        Me.fraGrupo1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo1.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo1.Controls.Add(Me.cmbGrupo1)
        Me.fraGrupo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo1.Location = New System.Drawing.Point(2, 2)
        Me.fraGrupo1.Name = "fraGrupo1"
        Me.fraGrupo1.Size = New System.Drawing.Size(310, 46)
        Me.fraGrupo1.TabIndex = 2
        Me.fraGrupo1.Text = "Grupo 1"
        '
        'cmbGrupo1
        '
        Me.cmbGrupo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbGrupo1.EnterMoveNextControl = True
        Me.cmbGrupo1.Location = New System.Drawing.Point(2, 22)
        Me.cmbGrupo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbGrupo1.Name = "cmbGrupo1"
        Me.cmbGrupo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupo1.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupo1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbGrupo1.Properties.DataSource = Me.Clientesgrupo1BindingSource
        Me.cmbGrupo1.Properties.DisplayMember = "descricao"
        Me.cmbGrupo1.Properties.DropDownRows = 10
        Me.cmbGrupo1.Properties.NullText = ""
        Me.cmbGrupo1.Properties.ValueMember = "codigo"
        Me.cmbGrupo1.Size = New System.Drawing.Size(306, 24)
        Me.cmbGrupo1.TabIndex = 6
        '
        'Clientesgrupo1BindingSource
        '
        Me.Clientesgrupo1BindingSource.DataMember = "clientes_grupo1"
        Me.Clientesgrupo1BindingSource.DataSource = Me.DsClientes1
        '
        'fraCampos3
        '
        Me.fraCampos3.Controls.Add(Me.fraFoneCom)
        Me.fraCampos3.Controls.Add(Me.fraFoneRes)
        Me.fraCampos3.Controls.Add(Me.fraCelular)
        Me.fraCampos3.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos3.Location = New System.Drawing.Point(2, 204)
        Me.fraCampos3.Name = "fraCampos3"
        Me.fraCampos3.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos3.TabIndex = 4
        '
        'fraFoneCom
        '
        Me.fraFoneCom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneCom.AppearanceCaption.Options.UseFont = True
        Me.fraFoneCom.Controls.Add(Me.txtFoneCom)
        Me.fraFoneCom.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneCom.Location = New System.Drawing.Point(414, 2)
        Me.fraFoneCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneCom.Name = "fraFoneCom"
        Me.fraFoneCom.Size = New System.Drawing.Size(206, 46)
        Me.fraFoneCom.TabIndex = 4
        Me.fraFoneCom.Text = "Fone Comercial"
        '
        'txtFoneCom
        '
        Me.txtFoneCom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneCom.EnterMoveNextControl = True
        Me.txtFoneCom.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneCom.Name = "txtFoneCom"
        Me.txtFoneCom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneCom.Properties.Appearance.Options.UseFont = True
        Me.txtFoneCom.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneCom.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtFoneCom.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtFoneCom.Properties.MaskSettings.Set("mask", "\([1-9]{2}\)\ [1-9][0-9]{3}\-[0-9]{4}")
        Me.txtFoneCom.Properties.MaxLength = 20
        Me.txtFoneCom.Size = New System.Drawing.Size(202, 24)
        Me.txtFoneCom.TabIndex = 2
        '
        'fraFoneRes
        '
        Me.fraFoneRes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneRes.AppearanceCaption.Options.UseFont = True
        Me.fraFoneRes.Controls.Add(Me.txtFoneRes)
        Me.fraFoneRes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneRes.Location = New System.Drawing.Point(208, 2)
        Me.fraFoneRes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneRes.Name = "fraFoneRes"
        Me.fraFoneRes.Size = New System.Drawing.Size(206, 46)
        Me.fraFoneRes.TabIndex = 3
        Me.fraFoneRes.Text = "Fone Residencial"
        '
        'txtFoneRes
        '
        Me.txtFoneRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneRes.EnterMoveNextControl = True
        Me.txtFoneRes.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneRes.Name = "txtFoneRes"
        Me.txtFoneRes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneRes.Properties.Appearance.Options.UseFont = True
        Me.txtFoneRes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneRes.Properties.Mask.EditMask = "\([1-9]{2}\)\ [1-9][0-9]{3}\-[0-9]{4}"
        Me.txtFoneRes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneRes.Properties.MaxLength = 20
        Me.txtFoneRes.Size = New System.Drawing.Size(202, 24)
        Me.txtFoneRes.TabIndex = 2
        '
        'fraCelular
        '
        Me.fraCelular.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCelular.AppearanceCaption.Options.UseFont = True
        Me.fraCelular.Controls.Add(Me.txtFoneCel)
        Me.fraCelular.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCelular.Location = New System.Drawing.Point(2, 2)
        Me.fraCelular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCelular.Name = "fraCelular"
        Me.fraCelular.Size = New System.Drawing.Size(206, 46)
        Me.fraCelular.TabIndex = 2
        Me.fraCelular.Text = "Celular"
        '
        'txtFoneCel
        '
        Me.txtFoneCel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneCel.EnterMoveNextControl = True
        Me.txtFoneCel.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneCel.Name = "txtFoneCel"
        Me.txtFoneCel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneCel.Properties.Appearance.Options.UseFont = True
        Me.txtFoneCel.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneCel.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtFoneCel.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtFoneCel.Properties.MaskSettings.Set("mask", "\([1-9]{2}\)\ [7-9][0-9]{4}\-[0-9]{4}")
        Me.txtFoneCel.Properties.MaxLength = 20
        Me.txtFoneCel.Size = New System.Drawing.Size(202, 24)
        Me.txtFoneCel.TabIndex = 2
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.txtEmail)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(618, 46)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(2, 22)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.Mask.EditMask = "[_.a-z0-9-]+@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int|mil|net|org|" &
    "biz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.txtEmail.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(614, 24)
        Me.txtEmail.TabIndex = 4
        '
        'fraEndereco
        '
        Me.fraEndereco.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEndereco.AppearanceCaption.Options.UseFont = True
        Me.fraEndereco.Controls.Add(Me.PanelControl5)
        Me.fraEndereco.Controls.Add(Me.PanelControl7)
        Me.fraEndereco.Controls.Add(Me.PanelControl6)
        Me.fraEndereco.Controls.Add(Me.GroupControl18)
        Me.fraEndereco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEndereco.Location = New System.Drawing.Point(2, 304)
        Me.fraEndereco.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraEndereco.Name = "fraEndereco"
        Me.fraEndereco.Size = New System.Drawing.Size(622, 229)
        Me.fraEndereco.TabIndex = 6
        Me.fraEndereco.Text = "Endereço"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl11)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 178)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl5.TabIndex = 3
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.Controls.Add(Me.cmbEstado)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(522, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEstado.EnterMoveNextControl = True
        Me.cmbEstado.Location = New System.Drawing.Point(2, 22)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstado.Properties.Appearance.Options.UseFont = True
        Me.cmbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstado.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Estado", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstado.Properties.DataSource = Me.AestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.DropDownRows = 12
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Size = New System.Drawing.Size(92, 24)
        Me.cmbEstado.TabIndex = 19
        '
        'AestadoBindingSource
        '
        Me.AestadoBindingSource.DataMember = "a_estado"
        Me.AestadoBindingSource.DataSource = Me.DsClientes1
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.Controls.Add(Me.txtCidade)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(520, 46)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Cidade"
        '
        'txtCidade
        '
        Me.txtCidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(2, 22)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidade.Properties.Appearance.Options.UseFont = True
        Me.txtCidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Properties.MaxLength = 40
        Me.txtCidade.Size = New System.Drawing.Size(516, 24)
        Me.txtCidade.TabIndex = 17
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl13)
        Me.PanelControl7.Controls.Add(Me.GroupControl19)
        Me.PanelControl7.Controls.Add(Me.GroupControl21)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 128)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl7.TabIndex = 2
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.txtBairro)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(281, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(337, 46)
        Me.GroupControl13.TabIndex = 2
        Me.GroupControl13.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBairro.EditValue = ""
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(2, 22)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBairro.Properties.Appearance.Options.UseFont = True
        Me.txtBairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Properties.MaxLength = 40
        Me.txtBairro.Size = New System.Drawing.Size(333, 24)
        Me.txtBairro.TabIndex = 15
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.Controls.Add(Me.txtComplemento)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(123, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(158, 46)
        Me.GroupControl19.TabIndex = 1
        Me.GroupControl19.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComplemento.EditValue = ""
        Me.txtComplemento.EnterMoveNextControl = True
        Me.txtComplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(154, 24)
        Me.txtComplemento.TabIndex = 12
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.txtNumero)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(121, 46)
        Me.GroupControl21.TabIndex = 0
        Me.GroupControl21.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EditValue = ""
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(2, 22)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(117, 24)
        Me.txtNumero.TabIndex = 10
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 78)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl6.TabIndex = 1
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.txtLogradouro)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(123, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(495, 46)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Logradouro"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogradouro.EditValue = ""
        Me.txtLogradouro.EnterMoveNextControl = True
        Me.txtLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.txtLogradouro.Size = New System.Drawing.Size(491, 24)
        Me.txtLogradouro.TabIndex = 8
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.Controls.Add(Me.cmbTipoLogradouro)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(121, 46)
        Me.GroupControl17.TabIndex = 0
        Me.GroupControl17.Text = "Tipo"
        '
        'cmbTipoLogradouro
        '
        Me.cmbTipoLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipoLogradouro.EditValue = ""
        Me.cmbTipoLogradouro.EnterMoveNextControl = True
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoLogradouro.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoLogradouro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbTipoLogradouro.Properties.MaxLength = 10
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(117, 24)
        Me.cmbTipoLogradouro.TabIndex = 6
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.Controls.Add(Me.SimpleButton7)
        Me.GroupControl18.Controls.Add(Me.txtCEP)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl18.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(618, 56)
        Me.GroupControl18.TabIndex = 0
        Me.GroupControl18.Text = "CEP"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton7.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(123, 22)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(33, 32)
        Me.SimpleButton7.TabIndex = 1
        Me.SimpleButton7.ToolTip = "Incluir"
        '
        'txtCEP
        '
        Me.txtCEP.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtCEP.EditValue = ""
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(2, 22)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEP.Properties.Appearance.Options.UseFont = True
        Me.txtCEP.Properties.Mask.EditMask = "\d\d\d\d\d\-\d\d\d"
        Me.txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCEP.Size = New System.Drawing.Size(121, 34)
        Me.txtCEP.TabIndex = 0
        '
        'fraObservacoes
        '
        Me.fraObservacoes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraObservacoes.AppearanceCaption.Options.UseFont = True
        Me.fraObservacoes.Controls.Add(Me.txtObs)
        Me.fraObservacoes.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraObservacoes.Location = New System.Drawing.Point(2, 533)
        Me.fraObservacoes.Name = "fraObservacoes"
        Me.fraObservacoes.Size = New System.Drawing.Size(622, 70)
        Me.fraObservacoes.TabIndex = 7
        Me.fraObservacoes.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(2, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.MaxLength = 200
        Me.txtObs.Size = New System.Drawing.Size(618, 46)
        Me.txtObs.TabIndex = 0
        '
        'fraEmail
        '
        Me.fraEmail.Controls.Add(Me.GroupControl9)
        Me.fraEmail.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEmail.Location = New System.Drawing.Point(2, 254)
        Me.fraEmail.Name = "fraEmail"
        Me.fraEmail.Size = New System.Drawing.Size(622, 50)
        Me.fraEmail.TabIndex = 5
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.fraObservacoes)
        Me.PanelControl9.Controls.Add(Me.fraEndereco)
        Me.PanelControl9.Controls.Add(Me.fraEmail)
        Me.PanelControl9.Controls.Add(Me.fraCampos3)
        Me.PanelControl9.Controls.Add(Me.fraCampos2)
        Me.PanelControl9.Controls.Add(Me.fraCampos1)
        Me.PanelControl9.Controls.Add(Me.fraNome)
        Me.PanelControl9.Controls.Add(Me.fraTopo)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(125, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(626, 606)
        Me.PanelControl9.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSalvar, Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 606)
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmCadastroCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 606)
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cadastro de Cliente"
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        CType(Me.fraCPFCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPFCNPJ.ResumeLayout(False)
        CType(Me.fraDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDocs.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDataCadastro.ResumeLayout(False)
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNome.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCampos1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos1.ResumeLayout(False)
        CType(Me.fraDiaMes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDiaMes.ResumeLayout(False)
        CType(Me.txtDiaMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNascimento.ResumeLayout(False)
        CType(Me.dtNascimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEcivil.ResumeLayout(False)
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSexo.ResumeLayout(False)
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCampos2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos2.ResumeLayout(False)
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo2.ResumeLayout(False)
        CType(Me.cmbGrupo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo1.ResumeLayout(False)
        CType(Me.cmbGrupo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos3.ResumeLayout(False)
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneCom.ResumeLayout(False)
        CType(Me.txtFoneCom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneRes.ResumeLayout(False)
        CType(Me.txtFoneRes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCelular.ResumeLayout(False)
        CType(Me.txtFoneCel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndereco.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.cmbEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.cmbTipoLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraObservacoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraObservacoes.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEmail.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
