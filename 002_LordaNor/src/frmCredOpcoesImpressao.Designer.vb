Partial Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredOpcoesImpressao))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.colvalorcorrigido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pctLogo710x355 = New System.Windows.Forms.PictureBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraQuitacao = New DevExpress.XtraEditors.GroupControl()
        Me.optQuitacao = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optVisualizar = New DevExpress.XtraEditors.RadioGroup()
        Me.fraImpCarne = New DevExpress.XtraEditors.GroupControl()
        Me.optCarne = New DevExpress.XtraEditors.RadioGroup()
        Me.fraImpAutorizacao = New DevExpress.XtraEditors.GroupControl()
        Me.optAutorizacao = New DevExpress.XtraEditors.RadioGroup()
        Me.fraImpContrato = New DevExpress.XtraEditors.GroupControl()
        Me.optContrato = New DevExpress.XtraEditors.RadioGroup()
        Me.CredparametrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New dsCrediario()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraContrato = New DevExpress.XtraEditors.GroupControl()
        Me.lblContrato = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CredparcelaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediarioImp = New dsCrediarioImp()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarcar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescrparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CredstatusparcelaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldtpagamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldiasatraso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraQuitacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraQuitacao.SuspendLayout()
        CType(Me.optQuitacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optVisualizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraImpCarne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraImpCarne.SuspendLayout()
        CType(Me.optCarne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraImpAutorizacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraImpAutorizacao.SuspendLayout()
        CType(Me.optAutorizacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraImpContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraImpContrato.SuspendLayout()
        CType(Me.optContrato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredparametrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraContrato.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredparcelaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediarioImp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredstatusparcelaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'colvalorcorrigido
        '
        Me.colvalorcorrigido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceCell.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceHeader.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.Caption = "Valor Corrigido"
        Me.colvalorcorrigido.DisplayFormat.FormatString = "n2"
        Me.colvalorcorrigido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorcorrigido.FieldName = "valorcorrigido"
        Me.colvalorcorrigido.Name = "colvalorcorrigido"
        Me.colvalorcorrigido.OptionsColumn.AllowEdit = False
        Me.colvalorcorrigido.OptionsColumn.AllowFocus = False
        Me.colvalorcorrigido.OptionsColumn.AllowMove = False
        Me.colvalorcorrigido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorcorrigido.OptionsFilter.AllowAutoFilter = False
        Me.colvalorcorrigido.OptionsFilter.AllowFilter = False
        Me.colvalorcorrigido.Visible = True
        Me.colvalorcorrigido.VisibleIndex = 7
        Me.colvalorcorrigido.Width = 104
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.pctLogo710x355)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(804, 104)
        Me.PanelControl1.TabIndex = 62
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(202, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(600, 100)
        Me.PanelControl2.TabIndex = 62
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Location = New System.Drawing.Point(2, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(596, 20)
        Me.LabelControl4.TabIndex = 65
        Me.LabelControl4.Text = "LabelControl4"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Location = New System.Drawing.Point(2, 47)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(596, 20)
        Me.LabelControl3.TabIndex = 64
        Me.LabelControl3.Text = "LabelControl3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(596, 20)
        Me.LabelControl2.TabIndex = 63
        Me.LabelControl2.Text = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(596, 25)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "LabelControl1"
        '
        'pctLogo710x355
        '
        Me.pctLogo710x355.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctLogo710x355.Location = New System.Drawing.Point(2, 2)
        Me.pctLogo710x355.Name = "pctLogo710x355"
        Me.pctLogo710x355.Size = New System.Drawing.Size(200, 100)
        Me.pctLogo710x355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctLogo710x355.TabIndex = 61
        Me.pctLogo710x355.TabStop = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraQuitacao)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.fraImpCarne)
        Me.PanelControl3.Controls.Add(Me.fraImpAutorizacao)
        Me.PanelControl3.Controls.Add(Me.fraImpContrato)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 179)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(804, 62)
        Me.PanelControl3.TabIndex = 0
        '
        'fraQuitacao
        '
        Me.fraQuitacao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraQuitacao.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraQuitacao.AppearanceCaption.Options.UseFont = True
        Me.fraQuitacao.AppearanceCaption.Options.UseForeColor = True
        Me.fraQuitacao.Controls.Add(Me.optQuitacao)
        Me.fraQuitacao.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraQuitacao.Location = New System.Drawing.Point(452, 2)
        Me.fraQuitacao.Name = "fraQuitacao"
        Me.fraQuitacao.Size = New System.Drawing.Size(150, 58)
        Me.fraQuitacao.TabIndex = 4
        Me.fraQuitacao.Text = "Imprimir Quitação"
        Me.fraQuitacao.Visible = False
        '
        'optQuitacao
        '
        Me.optQuitacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optQuitacao.EnterMoveNextControl = True
        Me.optQuitacao.Location = New System.Drawing.Point(2, 22)
        Me.optQuitacao.Name = "optQuitacao"
        Me.optQuitacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optQuitacao.Properties.Appearance.Options.UseFont = True
        Me.optQuitacao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optQuitacao.Size = New System.Drawing.Size(146, 34)
        Me.optQuitacao.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optVisualizar)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(602, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(200, 58)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Visualizar Impressão"
        '
        'optVisualizar
        '
        Me.optVisualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optVisualizar.EnterMoveNextControl = True
        Me.optVisualizar.Location = New System.Drawing.Point(2, 22)
        Me.optVisualizar.Name = "optVisualizar"
        Me.optVisualizar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVisualizar.Properties.Appearance.Options.UseFont = True
        Me.optVisualizar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optVisualizar.Size = New System.Drawing.Size(196, 34)
        Me.optVisualizar.TabIndex = 1
        '
        'fraImpCarne
        '
        Me.fraImpCarne.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraImpCarne.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraImpCarne.AppearanceCaption.Options.UseFont = True
        Me.fraImpCarne.AppearanceCaption.Options.UseForeColor = True
        Me.fraImpCarne.Controls.Add(Me.optCarne)
        Me.fraImpCarne.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraImpCarne.Location = New System.Drawing.Point(302, 2)
        Me.fraImpCarne.Name = "fraImpCarne"
        Me.fraImpCarne.Size = New System.Drawing.Size(150, 58)
        Me.fraImpCarne.TabIndex = 2
        Me.fraImpCarne.Text = "Imprimir Carnê"
        '
        'optCarne
        '
        Me.optCarne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCarne.EnterMoveNextControl = True
        Me.optCarne.Location = New System.Drawing.Point(2, 22)
        Me.optCarne.Name = "optCarne"
        Me.optCarne.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCarne.Properties.Appearance.Options.UseFont = True
        Me.optCarne.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optCarne.Size = New System.Drawing.Size(146, 34)
        Me.optCarne.TabIndex = 1
        '
        'fraImpAutorizacao
        '
        Me.fraImpAutorizacao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraImpAutorizacao.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraImpAutorizacao.AppearanceCaption.Options.UseFont = True
        Me.fraImpAutorizacao.AppearanceCaption.Options.UseForeColor = True
        Me.fraImpAutorizacao.Controls.Add(Me.optAutorizacao)
        Me.fraImpAutorizacao.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraImpAutorizacao.Location = New System.Drawing.Point(152, 2)
        Me.fraImpAutorizacao.Name = "fraImpAutorizacao"
        Me.fraImpAutorizacao.Size = New System.Drawing.Size(150, 58)
        Me.fraImpAutorizacao.TabIndex = 1
        Me.fraImpAutorizacao.Text = "Imprimir Autorização"
        '
        'optAutorizacao
        '
        Me.optAutorizacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optAutorizacao.EnterMoveNextControl = True
        Me.optAutorizacao.Location = New System.Drawing.Point(2, 22)
        Me.optAutorizacao.Name = "optAutorizacao"
        Me.optAutorizacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAutorizacao.Properties.Appearance.Options.UseFont = True
        Me.optAutorizacao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optAutorizacao.Size = New System.Drawing.Size(146, 34)
        Me.optAutorizacao.TabIndex = 1
        '
        'fraImpContrato
        '
        Me.fraImpContrato.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraImpContrato.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraImpContrato.AppearanceCaption.Options.UseFont = True
        Me.fraImpContrato.AppearanceCaption.Options.UseForeColor = True
        Me.fraImpContrato.Controls.Add(Me.optContrato)
        Me.fraImpContrato.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraImpContrato.Location = New System.Drawing.Point(2, 2)
        Me.fraImpContrato.Name = "fraImpContrato"
        Me.fraImpContrato.Size = New System.Drawing.Size(150, 58)
        Me.fraImpContrato.TabIndex = 0
        Me.fraImpContrato.Text = "Imprimir Contrato"
        '
        'optContrato
        '
        Me.optContrato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optContrato.EnterMoveNextControl = True
        Me.optContrato.Location = New System.Drawing.Point(2, 22)
        Me.optContrato.Name = "optContrato"
        Me.optContrato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optContrato.Properties.Appearance.Options.UseFont = True
        Me.optContrato.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optContrato.Size = New System.Drawing.Size(146, 34)
        Me.optContrato.TabIndex = 1
        '
        'CredparametrosBindingSource
        '
        Me.CredparametrosBindingSource.DataMember = "cred_parametros"
        Me.CredparametrosBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.SimpleButton1)
        Me.PanelControl4.Controls.Add(Me.SimpleButton6)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 495)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(804, 66)
        Me.PanelControl4.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(62, 62)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Imprimir"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(740, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(62, 62)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Cancelar"
        '
        'fraContrato
        '
        Me.fraContrato.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraContrato.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraContrato.AppearanceCaption.Options.UseFont = True
        Me.fraContrato.AppearanceCaption.Options.UseForeColor = True
        Me.fraContrato.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraContrato.Controls.Add(Me.lblContrato)
        Me.fraContrato.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraContrato.Location = New System.Drawing.Point(602, 2)
        Me.fraContrato.Name = "fraContrato"
        Me.fraContrato.Size = New System.Drawing.Size(200, 71)
        Me.fraContrato.TabIndex = 63
        Me.fraContrato.Text = "Contrato"
        '
        'lblContrato
        '
        Me.lblContrato.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrato.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblContrato.Appearance.Options.UseFont = True
        Me.lblContrato.Appearance.Options.UseForeColor = True
        Me.lblContrato.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblContrato.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblContrato.Location = New System.Drawing.Point(2, 33)
        Me.lblContrato.Name = "lblContrato"
        Me.lblContrato.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblContrato.Size = New System.Drawing.Size(196, 36)
        Me.lblContrato.TabIndex = 66
        Me.lblContrato.Text = "LabelControl5"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CredparcelaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 241)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(804, 254)
        Me.GridControl1.TabIndex = 64
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CredparcelaBindingSource
        '
        Me.CredparcelaBindingSource.DataMember = "cred_parcela"
        Me.CredparcelaBindingSource.DataSource = Me.DsCrediarioImp
        '
        'DsCrediarioImp
        '
        Me.DsCrediarioImp.DataSetName = "dsCrediarioImp"
        Me.DsCrediarioImp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarcar, Me.coldescrparcela, Me.coldtvencimento, Me.colvalor, Me.colcodstatus, Me.coldtpagamento, Me.coldiasatraso, Me.colvalorcorrigido})
        GridFormatRule1.Column = Me.colvalorcorrigido
        GridFormatRule1.ColumnApplyTo = Me.colvalorcorrigido
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[diasatraso] > 0 And [codstatus] = 1"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colmarcar
        '
        Me.colmarcar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceCell.Options.UseFont = True
        Me.colmarcar.AppearanceCell.Options.UseTextOptions = True
        Me.colmarcar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceHeader.Options.UseFont = True
        Me.colmarcar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarcar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.Caption = "Imprimir"
        Me.colmarcar.FieldName = "marcar"
        Me.colmarcar.Name = "colmarcar"
        Me.colmarcar.OptionsColumn.AllowMove = False
        Me.colmarcar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmarcar.OptionsFilter.AllowAutoFilter = False
        Me.colmarcar.OptionsFilter.AllowFilter = False
        Me.colmarcar.Visible = True
        Me.colmarcar.VisibleIndex = 0
        Me.colmarcar.Width = 66
        '
        'coldescrparcela
        '
        Me.coldescrparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceCell.Options.UseFont = True
        Me.coldescrparcela.AppearanceCell.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceHeader.Options.UseFont = True
        Me.coldescrparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.Caption = "Parcela"
        Me.coldescrparcela.FieldName = "descrparcela"
        Me.coldescrparcela.Name = "coldescrparcela"
        Me.coldescrparcela.OptionsColumn.AllowEdit = False
        Me.coldescrparcela.OptionsColumn.AllowFocus = False
        Me.coldescrparcela.OptionsColumn.AllowMove = False
        Me.coldescrparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescrparcela.OptionsFilter.AllowAutoFilter = False
        Me.coldescrparcela.OptionsFilter.AllowFilter = False
        Me.coldescrparcela.Visible = True
        Me.coldescrparcela.VisibleIndex = 1
        Me.coldescrparcela.Width = 119
        '
        'coldtvencimento
        '
        Me.coldtvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceCell.Options.UseFont = True
        Me.coldtvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceHeader.Options.UseFont = True
        Me.coldtvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.OptionsColumn.AllowFocus = False
        Me.coldtvencimento.OptionsColumn.AllowMove = False
        Me.coldtvencimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvencimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 2
        Me.coldtvencimento.Width = 98
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceCell.Options.UseFont = True
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.OptionsColumn.AllowMove = False
        Me.colvalor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsFilter.AllowAutoFilter = False
        Me.colvalor.OptionsFilter.AllowFilter = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 3
        Me.colvalor.Width = 93
        '
        'colcodstatus
        '
        Me.colcodstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceCell.Options.UseFont = True
        Me.colcodstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceHeader.Options.UseFont = True
        Me.colcodstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.Caption = "Status"
        Me.colcodstatus.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodstatus.FieldName = "codstatus"
        Me.colcodstatus.Name = "colcodstatus"
        Me.colcodstatus.OptionsColumn.AllowEdit = False
        Me.colcodstatus.OptionsColumn.AllowFocus = False
        Me.colcodstatus.OptionsColumn.AllowMove = False
        Me.colcodstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodstatus.OptionsFilter.AllowAutoFilter = False
        Me.colcodstatus.OptionsFilter.AllowFilter = False
        Me.colcodstatus.Visible = True
        Me.colcodstatus.VisibleIndex = 4
        Me.colcodstatus.Width = 95
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.CredstatusparcelaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'CredstatusparcelaBindingSource
        '
        Me.CredstatusparcelaBindingSource.DataMember = "cred_statusparcela"
        Me.CredstatusparcelaBindingSource.DataSource = Me.DsCrediario
        '
        'coldtpagamento
        '
        Me.coldtpagamento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtpagamento.AppearanceCell.Options.UseFont = True
        Me.coldtpagamento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagamento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtpagamento.AppearanceHeader.Options.UseFont = True
        Me.coldtpagamento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagamento.Caption = "Data Pagamento"
        Me.coldtpagamento.DisplayFormat.FormatString = "d"
        Me.coldtpagamento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtpagamento.FieldName = "dtpagamento"
        Me.coldtpagamento.Name = "coldtpagamento"
        Me.coldtpagamento.OptionsColumn.AllowEdit = False
        Me.coldtpagamento.OptionsColumn.AllowFocus = False
        Me.coldtpagamento.OptionsColumn.AllowMove = False
        Me.coldtpagamento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtpagamento.OptionsFilter.AllowAutoFilter = False
        Me.coldtpagamento.OptionsFilter.AllowFilter = False
        Me.coldtpagamento.Visible = True
        Me.coldtpagamento.VisibleIndex = 5
        Me.coldtpagamento.Width = 104
        '
        'coldiasatraso
        '
        Me.coldiasatraso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceCell.Options.UseFont = True
        Me.coldiasatraso.AppearanceCell.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceHeader.Options.UseFont = True
        Me.coldiasatraso.AppearanceHeader.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.Caption = "Dias de Atraso"
        Me.coldiasatraso.DisplayFormat.FormatString = "n0"
        Me.coldiasatraso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldiasatraso.FieldName = "diasatraso"
        Me.coldiasatraso.Name = "coldiasatraso"
        Me.coldiasatraso.OptionsColumn.AllowEdit = False
        Me.coldiasatraso.OptionsColumn.AllowFocus = False
        Me.coldiasatraso.OptionsColumn.AllowMove = False
        Me.coldiasatraso.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldiasatraso.OptionsFilter.AllowAutoFilter = False
        Me.coldiasatraso.OptionsFilter.AllowFilter = False
        Me.coldiasatraso.Visible = True
        Me.coldiasatraso.VisibleIndex = 6
        Me.coldiasatraso.Width = 107
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl3.Controls.Add(Me.lblCliente)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(600, 71)
        Me.GroupControl3.TabIndex = 65
        Me.GroupControl3.Text = "Cliente"
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Location = New System.Drawing.Point(2, 33)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblCliente.Size = New System.Drawing.Size(596, 36)
        Me.lblCliente.TabIndex = 66
        Me.lblCliente.Text = "LabelControl6"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.fraContrato)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(804, 75)
        Me.PanelControl5.TabIndex = 66
        '
        'frmCredOpcoesImpressao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 561)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredOpcoesImpressao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opções de Impressão"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraQuitacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraQuitacao.ResumeLayout(False)
        CType(Me.optQuitacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optVisualizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraImpCarne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraImpCarne.ResumeLayout(False)
        CType(Me.optCarne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraImpAutorizacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraImpAutorizacao.ResumeLayout(False)
        CType(Me.optAutorizacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraImpContrato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraImpContrato.ResumeLayout(False)
        CType(Me.optContrato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredparametrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraContrato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraContrato.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredparcelaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediarioImp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredstatusparcelaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
