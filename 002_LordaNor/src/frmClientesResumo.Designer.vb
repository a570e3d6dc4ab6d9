<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientesResumo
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fraNome = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ClienteresumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New LordaNor.dsClientes()
        Me.fraDataCadastro = New DevExpress.XtraEditors.GroupControl()
        Me.lblDataCadastro = New DevExpress.XtraEditors.LabelControl()
        Me.fraCampos3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoneCom = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.fraFoneRes = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCelular = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCampos1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraDiaMes = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.fraNascimento = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.fraEcivil = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.fraSexo = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.fraEndereco = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.fraObservacoes = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCampos2 = New DevExpress.XtraEditors.PanelControl()
        Me.fraGrupo2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.fraGrupo1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNome.SuspendLayout()
        CType(Me.ClienteresumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDataCadastro.SuspendLayout()
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos3.SuspendLayout()
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneCom.SuspendLayout()
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneRes.SuspendLayout()
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCelular.SuspendLayout()
        CType(Me.fraCampos1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos1.SuspendLayout()
        CType(Me.fraDiaMes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDiaMes.SuspendLayout()
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNascimento.SuspendLayout()
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEcivil.SuspendLayout()
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSexo.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEndereco.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.fraObservacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraObservacoes.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.fraCampos2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos2.SuspendLayout()
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo2.SuspendLayout()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraNome
        '
        Me.fraNome.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNome.AppearanceCaption.Options.UseFont = True
        Me.fraNome.Controls.Add(Me.LabelControl2)
        Me.fraNome.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNome.Location = New System.Drawing.Point(0, 50)
        Me.fraNome.Name = "fraNome"
        Me.fraNome.Size = New System.Drawing.Size(622, 60)
        Me.fraNome.TabIndex = 2
        Me.fraNome.Text = "Nome"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "nome", True))
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(618, 37)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "TXT"
        '
        'ClienteresumoBindingSource
        '
        Me.ClienteresumoBindingSource.DataMember = "cliente_resumo"
        Me.ClienteresumoBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.fraDataCadastro.Size = New System.Drawing.Size(154, 46)
        Me.fraDataCadastro.TabIndex = 6
        Me.fraDataCadastro.Text = "Última Atualização"
        '
        'lblDataCadastro
        '
        Me.lblDataCadastro.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCadastro.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblDataCadastro.Appearance.Options.UseFont = True
        Me.lblDataCadastro.Appearance.Options.UseForeColor = True
        Me.lblDataCadastro.Appearance.Options.UseTextOptions = True
        Me.lblDataCadastro.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDataCadastro.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDataCadastro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDataCadastro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "datacadastro", True))
        Me.lblDataCadastro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDataCadastro.Location = New System.Drawing.Point(2, 21)
        Me.lblDataCadastro.Name = "lblDataCadastro"
        Me.lblDataCadastro.Size = New System.Drawing.Size(150, 23)
        Me.lblDataCadastro.TabIndex = 0
        Me.lblDataCadastro.Text = "TXT"
        '
        'fraCampos3
        '
        Me.fraCampos3.Controls.Add(Me.fraFoneCom)
        Me.fraCampos3.Controls.Add(Me.fraFoneRes)
        Me.fraCampos3.Controls.Add(Me.fraCelular)
        Me.fraCampos3.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos3.Location = New System.Drawing.Point(0, 210)
        Me.fraCampos3.Name = "fraCampos3"
        Me.fraCampos3.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos3.TabIndex = 7
        '
        'fraFoneCom
        '
        Me.fraFoneCom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneCom.AppearanceCaption.Options.UseFont = True
        Me.fraFoneCom.Controls.Add(Me.LabelControl9)
        Me.fraFoneCom.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneCom.Location = New System.Drawing.Point(414, 2)
        Me.fraFoneCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneCom.Name = "fraFoneCom"
        Me.fraFoneCom.Size = New System.Drawing.Size(206, 46)
        Me.fraFoneCom.TabIndex = 4
        Me.fraFoneCom.Text = "Fone Comercial"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "fonecom", True))
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl9.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl9.Size = New System.Drawing.Size(202, 23)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "TXT"
        '
        'fraFoneRes
        '
        Me.fraFoneRes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneRes.AppearanceCaption.Options.UseFont = True
        Me.fraFoneRes.Controls.Add(Me.LabelControl8)
        Me.fraFoneRes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneRes.Location = New System.Drawing.Point(208, 2)
        Me.fraFoneRes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneRes.Name = "fraFoneRes"
        Me.fraFoneRes.Size = New System.Drawing.Size(206, 46)
        Me.fraFoneRes.TabIndex = 3
        Me.fraFoneRes.Text = "Fone Residencial"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "foneres", True))
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl8.Size = New System.Drawing.Size(202, 23)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "TXT"
        '
        'fraCelular
        '
        Me.fraCelular.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCelular.AppearanceCaption.Options.UseFont = True
        Me.fraCelular.Controls.Add(Me.LabelControl7)
        Me.fraCelular.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCelular.Location = New System.Drawing.Point(2, 2)
        Me.fraCelular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCelular.Name = "fraCelular"
        Me.fraCelular.Size = New System.Drawing.Size(206, 46)
        Me.fraCelular.TabIndex = 2
        Me.fraCelular.Text = "Celular"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "fonecelular", True))
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(202, 23)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "TXT"
        '
        'fraCampos1
        '
        Me.fraCampos1.Controls.Add(Me.fraDiaMes)
        Me.fraCampos1.Controls.Add(Me.fraNascimento)
        Me.fraCampos1.Controls.Add(Me.fraEcivil)
        Me.fraCampos1.Controls.Add(Me.fraSexo)
        Me.fraCampos1.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos1.Location = New System.Drawing.Point(0, 110)
        Me.fraCampos1.Name = "fraCampos1"
        Me.fraCampos1.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos1.TabIndex = 8
        '
        'fraDiaMes
        '
        Me.fraDiaMes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDiaMes.AppearanceCaption.Options.UseFont = True
        Me.fraDiaMes.Controls.Add(Me.LabelControl4)
        Me.fraDiaMes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDiaMes.Location = New System.Drawing.Point(466, 2)
        Me.fraDiaMes.Name = "fraDiaMes"
        Me.fraDiaMes.Size = New System.Drawing.Size(154, 46)
        Me.fraDiaMes.TabIndex = 5
        Me.fraDiaMes.Text = "Dia/Mês Aniversário"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "diames", True))
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(150, 23)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "TXT"
        '
        'fraNascimento
        '
        Me.fraNascimento.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNascimento.AppearanceCaption.Options.UseFont = True
        Me.fraNascimento.Controls.Add(Me.LabelControl3)
        Me.fraNascimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraNascimento.Location = New System.Drawing.Point(312, 2)
        Me.fraNascimento.Name = "fraNascimento"
        Me.fraNascimento.Size = New System.Drawing.Size(154, 46)
        Me.fraNascimento.TabIndex = 4
        Me.fraNascimento.Text = "Data Nascimento"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "nascimento", True))
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(150, 23)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "TXT"
        '
        'fraEcivil
        '
        Me.fraEcivil.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEcivil.AppearanceCaption.Options.UseFont = True
        Me.fraEcivil.Controls.Add(Me.LabelControl6)
        Me.fraEcivil.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEcivil.Location = New System.Drawing.Point(157, 2)
        Me.fraEcivil.Name = "fraEcivil"
        Me.fraEcivil.Size = New System.Drawing.Size(155, 46)
        Me.fraEcivil.TabIndex = 3
        Me.fraEcivil.Text = "Estado Civil"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "ecivil_descricao", True))
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "TXT"
        '
        'fraSexo
        '
        Me.fraSexo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSexo.AppearanceCaption.Options.UseFont = True
        Me.fraSexo.Controls.Add(Me.LabelControl5)
        Me.fraSexo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraSexo.Location = New System.Drawing.Point(2, 2)
        Me.fraSexo.Name = "fraSexo"
        Me.fraSexo.Size = New System.Drawing.Size(155, 46)
        Me.fraSexo.TabIndex = 2
        Me.fraSexo.Text = "Gênero"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "sexo_descricao", True))
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "TXT"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.LabelControl10)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(0, 260)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(622, 46)
        Me.GroupControl9.TabIndex = 9
        Me.GroupControl9.Text = "Email"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "email", True))
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl10.Size = New System.Drawing.Size(618, 23)
        Me.LabelControl10.TabIndex = 2
        Me.LabelControl10.Text = "TXT"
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
        Me.fraEndereco.Location = New System.Drawing.Point(0, 306)
        Me.fraEndereco.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraEndereco.Name = "fraEndereco"
        Me.fraEndereco.Size = New System.Drawing.Size(622, 222)
        Me.fraEndereco.TabIndex = 10
        Me.fraEndereco.Text = "Endereço"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl11)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 171)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl5.TabIndex = 3
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.Controls.Add(Me.LabelControl18)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(522, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(96, 46)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Estado"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "estado", True))
        Me.LabelControl18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl18.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl18.Size = New System.Drawing.Size(92, 23)
        Me.LabelControl18.TabIndex = 2
        Me.LabelControl18.Text = "TXT"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.Controls.Add(Me.LabelControl17)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(520, 46)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Cidade"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "cidade", True))
        Me.LabelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl17.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl17.Size = New System.Drawing.Size(516, 23)
        Me.LabelControl17.TabIndex = 2
        Me.LabelControl17.Text = "TXT"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl13)
        Me.PanelControl7.Controls.Add(Me.GroupControl19)
        Me.PanelControl7.Controls.Add(Me.GroupControl21)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 121)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl7.TabIndex = 2
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.LabelControl16)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(281, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(337, 46)
        Me.GroupControl13.TabIndex = 2
        Me.GroupControl13.Text = "Bairro"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "bairro", True))
        Me.LabelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl16.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl16.Size = New System.Drawing.Size(333, 23)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "TXT"
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.Controls.Add(Me.LabelControl15)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(123, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(158, 46)
        Me.GroupControl19.TabIndex = 1
        Me.GroupControl19.Text = "Complemento"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "complemento", True))
        Me.LabelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl15.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl15.Size = New System.Drawing.Size(154, 23)
        Me.LabelControl15.TabIndex = 2
        Me.LabelControl15.Text = "TXT"
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.LabelControl14)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(121, 46)
        Me.GroupControl21.TabIndex = 0
        Me.GroupControl21.Text = "Número"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "numero", True))
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl14.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl14.Size = New System.Drawing.Size(117, 23)
        Me.LabelControl14.TabIndex = 2
        Me.LabelControl14.Text = "TXT"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 71)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(618, 50)
        Me.PanelControl6.TabIndex = 1
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.LabelControl13)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(123, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(495, 46)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Logradouro"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "logradouro", True))
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl13.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl13.Size = New System.Drawing.Size(491, 23)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "TXT"
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.Controls.Add(Me.LabelControl12)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(121, 46)
        Me.GroupControl17.TabIndex = 0
        Me.GroupControl17.Text = "Tipo"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "tipologradouro", True))
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl12.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl12.Size = New System.Drawing.Size(117, 23)
        Me.LabelControl12.TabIndex = 2
        Me.LabelControl12.Text = "TXT"
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.Controls.Add(Me.LabelControl11)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl18.Location = New System.Drawing.Point(2, 21)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(618, 50)
        Me.GroupControl18.TabIndex = 0
        Me.GroupControl18.Text = "CEP"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "cep", True))
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl11.Size = New System.Drawing.Size(614, 27)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "TXT"
        '
        'fraObservacoes
        '
        Me.fraObservacoes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraObservacoes.AppearanceCaption.Options.UseFont = True
        Me.fraObservacoes.Controls.Add(Me.LabelControl19)
        Me.fraObservacoes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraObservacoes.Location = New System.Drawing.Point(0, 528)
        Me.fraObservacoes.Name = "fraObservacoes"
        Me.fraObservacoes.Size = New System.Drawing.Size(622, 83)
        Me.fraObservacoes.TabIndex = 11
        Me.fraObservacoes.Text = "Observações"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "obs", True))
        Me.LabelControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl19.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl19.Size = New System.Drawing.Size(618, 60)
        Me.LabelControl19.TabIndex = 2
        Me.LabelControl19.Text = "TXT"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraCNPJ)
        Me.PanelControl1.Controls.Add(Me.fraCPF)
        Me.PanelControl1.Controls.Add(Me.fraDataCadastro)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(622, 50)
        Me.PanelControl1.TabIndex = 12
        '
        'fraCNPJ
        '
        Me.fraCNPJ.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.fraCNPJ.Appearance.Options.UseBackColor = True
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseTextOptions = True
        Me.fraCNPJ.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.fraCNPJ.Controls.Add(Me.LabelControl23)
        Me.fraCNPJ.Controls.Add(Me.LabelControl24)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCNPJ.Location = New System.Drawing.Point(157, 2)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(155, 46)
        Me.fraCNPJ.TabIndex = 8
        Me.fraCNPJ.Text = "CNPJ"
        Me.fraCNPJ.Visible = False
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "cnpj", True))
        Me.LabelControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl23.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl23.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl23.TabIndex = 2
        Me.LabelControl23.Text = "TXT"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl24.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl24.TabIndex = 1
        '
        'fraCPF
        '
        Me.fraCPF.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.fraCPF.Appearance.Options.UseBackColor = True
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseTextOptions = True
        Me.fraCPF.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.fraCPF.Controls.Add(Me.LabelControl20)
        Me.fraCPF.Controls.Add(Me.LabelControl1)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(2, 2)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(155, 46)
        Me.fraCPF.TabIndex = 7
        Me.fraCPF.Text = "CPF"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "cpf", True))
        Me.LabelControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl20.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl20.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl20.TabIndex = 2
        Me.LabelControl20.Text = "TXT"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(151, 23)
        Me.LabelControl1.TabIndex = 1
        '
        'fraCampos2
        '
        Me.fraCampos2.Controls.Add(Me.fraGrupo2)
        Me.fraCampos2.Controls.Add(Me.fraGrupo1)
        Me.fraCampos2.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos2.Location = New System.Drawing.Point(0, 160)
        Me.fraCampos2.Name = "fraCampos2"
        Me.fraCampos2.Size = New System.Drawing.Size(622, 50)
        Me.fraCampos2.TabIndex = 13
        '
        'fraGrupo2
        '
        Me.fraGrupo2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo2.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo2.Controls.Add(Me.LabelControl22)
        Me.fraGrupo2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo2.Location = New System.Drawing.Point(312, 2)
        Me.fraGrupo2.Name = "fraGrupo2"
        Me.fraGrupo2.Size = New System.Drawing.Size(308, 46)
        Me.fraGrupo2.TabIndex = 3
        Me.fraGrupo2.Text = "Grupo 2"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "grupo2_descricao", True))
        Me.LabelControl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl22.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl22.Size = New System.Drawing.Size(304, 23)
        Me.LabelControl22.TabIndex = 3
        Me.LabelControl22.Text = "TXT"
        '
        'fraGrupo1
        '
        Me.fraGrupo1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo1.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo1.Controls.Add(Me.LabelControl21)
        Me.fraGrupo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo1.Location = New System.Drawing.Point(2, 2)
        Me.fraGrupo1.Name = "fraGrupo1"
        Me.fraGrupo1.Size = New System.Drawing.Size(310, 46)
        Me.fraGrupo1.TabIndex = 2
        Me.fraGrupo1.Text = "Grupo 1"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClienteresumoBindingSource, "grupo1_descricao", True))
        Me.LabelControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl21.Location = New System.Drawing.Point(2, 21)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl21.Size = New System.Drawing.Size(306, 23)
        Me.LabelControl21.TabIndex = 3
        Me.LabelControl21.Text = "TXT"
        '
        'frmClientesResumo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 611)
        Me.Controls.Add(Me.fraObservacoes)
        Me.Controls.Add(Me.fraEndereco)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.fraCampos3)
        Me.Controls.Add(Me.fraCampos2)
        Me.Controls.Add(Me.fraCampos1)
        Me.Controls.Add(Me.fraNome)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientesResumo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cliente"
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNome.ResumeLayout(False)
        CType(Me.ClienteresumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDataCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDataCadastro.ResumeLayout(False)
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos3.ResumeLayout(False)
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneCom.ResumeLayout(False)
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneRes.ResumeLayout(False)
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCelular.ResumeLayout(False)
        CType(Me.fraCampos1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos1.ResumeLayout(False)
        CType(Me.fraDiaMes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDiaMes.ResumeLayout(False)
        CType(Me.fraNascimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNascimento.ResumeLayout(False)
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEcivil.ResumeLayout(False)
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSexo.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndereco.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.fraObservacoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraObservacoes.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.fraCampos2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos2.ResumeLayout(False)
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo2.ResumeLayout(False)
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraNome As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDataCadastro As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDataCadastro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCampos3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraFoneCom As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraFoneRes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCelular As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCampos1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDiaMes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNascimento As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraEcivil As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraSexo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraEndereco As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraObservacoes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCampos2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraGrupo2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraGrupo1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ClienteresumoBindingSource As BindingSource
    Friend WithEvents DsClientes As LordaNor.dsClientes
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
End Class
