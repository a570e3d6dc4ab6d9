Partial Class frmCDESC_GerarCupom
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCDESC_GerarCupom))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.scroll1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.fraVelmerexExtra = New DevExpress.XtraEditors.PanelControl()
        Me.optGravarRegistro = New DevExpress.XtraEditors.RadioGroup()
        Me.optEnvioVelmerex = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.rSemCupomValido = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.rLoja = New DevExpress.XtraEditors.CheckEdit()
        Me.cLoja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.rCadastro = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalCadastro = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicioCadastro = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.rReCompra = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalReCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicioReCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.rSemCompra = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalSemCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicioSemCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCadastro = New DevExpress.XtraEditors.GroupControl()
        Me.rCompra = New DevExpress.XtraEditors.CheckEdit()
        Me.dtFinalCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicioCompra = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.rTamanho = New DevExpress.XtraEditors.CheckEdit()
        Me.cTamanho = New DevExpress.XtraEditors.LookUpEdit()
        Me.TamanhoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.rCategoria = New DevExpress.XtraEditors.CheckEdit()
        Me.cCategoria = New DevExpress.XtraEditors.LookUpEdit()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.rGenero = New DevExpress.XtraEditors.CheckEdit()
        Me.cGenero = New DevExpress.XtraEditors.LookUpEdit()
        Me.GeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.rMarca = New DevExpress.XtraEditors.CheckEdit()
        Me.cMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.fraGrupo2 = New DevExpress.XtraEditors.GroupControl()
        Me.rGrupo2 = New DevExpress.XtraEditors.CheckEdit()
        Me.cGrupo2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Clientesgrupo2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New LordaNor.dsClientes()
        Me.fraGrupo1 = New DevExpress.XtraEditors.GroupControl()
        Me.rGrupo1 = New DevExpress.XtraEditors.CheckEdit()
        Me.cGrupo1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Clientesgrupo1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.rMes = New DevExpress.XtraEditors.CheckEdit()
        Me.cMes = New DevExpress.XtraEditors.LookUpEdit()
        Me.AmesesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.rEcivil = New DevExpress.XtraEditors.CheckEdit()
        Me.cEcivil = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientesecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cSexo = New DevExpress.XtraEditors.LookUpEdit()
        Me.AsexoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rSexo = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.rPessoa = New DevExpress.XtraEditors.CheckEdit()
        Me.cPessoa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientespessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navEnviarSMS = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.navMassaZenmetec = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteMaximo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimite = New DevExpress.XtraEditors.LabelControl()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GerarcreditoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCashBack = New LordaNor.dsCashBack()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colretorno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CbretornosmsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colmensagem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        Me.scroll1.SuspendLayout()
        CType(Me.fraVelmerexExtra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerexExtra.SuspendLayout()
        CType(Me.optGravarRegistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optEnvioVelmerex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.rSemCupomValido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.rLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.rCadastro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCadastro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCadastro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCadastro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCadastro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.rReCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalReCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalReCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioReCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioReCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.rSemCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalSemCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalSemCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioSemCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioSemCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCadastro.SuspendLayout()
        CType(Me.rCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCompra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.rTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cTamanho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.rCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.rGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.rMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo2.SuspendLayout()
        CType(Me.rGrupo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGrupo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo1.SuspendLayout()
        CType(Me.rGrupo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGrupo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.rMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmesesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.rEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.rPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPessoa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientespessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GerarcreditoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbretornosmsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 350
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(350, 704)
        Me.NavBarControl2.TabIndex = 35
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 720
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.scroll1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(350, 671)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'scroll1
        '
        Me.scroll1.Controls.Add(Me.fraVelmerexExtra)
        Me.scroll1.Controls.Add(Me.PanelControl3)
        Me.scroll1.Controls.Add(Me.GroupControl13)
        Me.scroll1.Controls.Add(Me.GroupControl8)
        Me.scroll1.Controls.Add(Me.GroupControl15)
        Me.scroll1.Controls.Add(Me.GroupControl14)
        Me.scroll1.Controls.Add(Me.fraCadastro)
        Me.scroll1.Controls.Add(Me.PanelControl7)
        Me.scroll1.Controls.Add(Me.PanelControl6)
        Me.scroll1.Controls.Add(Me.PanelControl5)
        Me.scroll1.Controls.Add(Me.PanelControl4)
        Me.scroll1.Controls.Add(Me.PanelControl1)
        Me.scroll1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scroll1.Location = New System.Drawing.Point(0, 0)
        Me.scroll1.Name = "scroll1"
        Me.scroll1.Size = New System.Drawing.Size(350, 671)
        Me.scroll1.TabIndex = 39
        '
        'fraVelmerexExtra
        '
        Me.fraVelmerexExtra.Controls.Add(Me.optGravarRegistro)
        Me.fraVelmerexExtra.Controls.Add(Me.optEnvioVelmerex)
        Me.fraVelmerexExtra.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraVelmerexExtra.Location = New System.Drawing.Point(0, 594)
        Me.fraVelmerexExtra.Name = "fraVelmerexExtra"
        Me.fraVelmerexExtra.Size = New System.Drawing.Size(350, 77)
        Me.fraVelmerexExtra.TabIndex = 48
        Me.fraVelmerexExtra.Visible = False
        '
        'optGravarRegistro
        '
        Me.optGravarRegistro.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.optGravarRegistro.Location = New System.Drawing.Point(2, 39)
        Me.optGravarRegistro.Name = "optGravarRegistro"
        Me.optGravarRegistro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGravarRegistro.Properties.Appearance.Options.UseFont = True
        Me.optGravarRegistro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Gravar Registro"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não Gravar Registro")})
        Me.optGravarRegistro.Size = New System.Drawing.Size(346, 36)
        Me.optGravarRegistro.TabIndex = 49
        '
        'optEnvioVelmerex
        '
        Me.optEnvioVelmerex.Dock = System.Windows.Forms.DockStyle.Top
        Me.optEnvioVelmerex.Location = New System.Drawing.Point(2, 2)
        Me.optEnvioVelmerex.Name = "optEnvioVelmerex"
        Me.optEnvioVelmerex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnvioVelmerex.Properties.Appearance.Options.UseFont = True
        Me.optEnvioVelmerex.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Enviar SMS"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não Enviar SMS")})
        Me.optEnvioVelmerex.Size = New System.Drawing.Size(346, 36)
        Me.optEnvioVelmerex.TabIndex = 48
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.rSemCupomValido)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 542)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(350, 48)
        Me.PanelControl3.TabIndex = 31
        '
        'rSemCupomValido
        '
        Me.rSemCupomValido.Location = New System.Drawing.Point(5, 6)
        Me.rSemCupomValido.Name = "rSemCupomValido"
        Me.rSemCupomValido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSemCupomValido.Properties.Appearance.Options.UseFont = True
        Me.rSemCupomValido.Properties.Caption = "Somente clientes sem Cupom em Aberto"
        Me.rSemCupomValido.Size = New System.Drawing.Size(220, 20)
        Me.rSemCupomValido.TabIndex = 30
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(304, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(44, 44)
        Me.SimpleButton1.TabIndex = 29
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.rLoja)
        Me.GroupControl13.Controls.Add(Me.cLoja)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl13.Location = New System.Drawing.Point(0, 491)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(350, 51)
        Me.GroupControl13.TabIndex = 44
        Me.GroupControl13.Text = "Loja de Cadastro"
        '
        'rLoja
        '
        Me.rLoja.Location = New System.Drawing.Point(5, 26)
        Me.rLoja.Name = "rLoja"
        Me.rLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rLoja.Properties.Appearance.Options.UseFont = True
        Me.rLoja.Properties.Caption = ""
        Me.rLoja.Size = New System.Drawing.Size(20, 20)
        Me.rLoja.TabIndex = 16
        '
        'cLoja
        '
        Me.cLoja.Location = New System.Drawing.Point(28, 23)
        Me.cLoja.Name = "cLoja"
        Me.cLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cLoja.Properties.Appearance.Options.UseFont = True
        Me.cLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cLoja.Properties.DisplayMember = "fantasia"
        Me.cLoja.Properties.DropDownRows = 15
        Me.cLoja.Properties.ValueMember = "codigo"
        Me.cLoja.Size = New System.Drawing.Size(276, 24)
        Me.cLoja.TabIndex = 15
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
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.rCadastro)
        Me.GroupControl8.Controls.Add(Me.dtFinalCadastro)
        Me.GroupControl8.Controls.Add(Me.LabelControl1)
        Me.GroupControl8.Controls.Add(Me.dtInicioCadastro)
        Me.GroupControl8.Controls.Add(Me.LabelControl2)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(0, 437)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(350, 54)
        Me.GroupControl8.TabIndex = 43
        Me.GroupControl8.Text = "Período do Cadastro"
        '
        'rCadastro
        '
        Me.rCadastro.Location = New System.Drawing.Point(5, 26)
        Me.rCadastro.Name = "rCadastro"
        Me.rCadastro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCadastro.Properties.Appearance.Options.UseFont = True
        Me.rCadastro.Properties.Caption = ""
        Me.rCadastro.Size = New System.Drawing.Size(20, 20)
        Me.rCadastro.TabIndex = 15
        '
        'dtFinalCadastro
        '
        Me.dtFinalCadastro.EditValue = Nothing
        Me.dtFinalCadastro.Location = New System.Drawing.Point(199, 25)
        Me.dtFinalCadastro.Name = "dtFinalCadastro"
        Me.dtFinalCadastro.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalCadastro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalCadastro.Properties.Appearance.Options.UseFont = True
        Me.dtFinalCadastro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCadastro.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCadastro.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalCadastro.Size = New System.Drawing.Size(105, 24)
        Me.dtFinalCadastro.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(165, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(22, 10)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "ATÉ:"
        '
        'dtInicioCadastro
        '
        Me.dtInicioCadastro.EditValue = Nothing
        Me.dtInicioCadastro.Location = New System.Drawing.Point(54, 25)
        Me.dtInicioCadastro.Name = "dtInicioCadastro"
        Me.dtInicioCadastro.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioCadastro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioCadastro.Properties.Appearance.Options.UseFont = True
        Me.dtInicioCadastro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCadastro.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCadastro.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioCadastro.Size = New System.Drawing.Size(105, 24)
        Me.dtInicioCadastro.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(31, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(17, 10)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "DE:"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.rReCompra)
        Me.GroupControl15.Controls.Add(Me.dtFinalReCompra)
        Me.GroupControl15.Controls.Add(Me.LabelControl7)
        Me.GroupControl15.Controls.Add(Me.dtInicioReCompra)
        Me.GroupControl15.Controls.Add(Me.LabelControl8)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(0, 383)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(350, 54)
        Me.GroupControl15.TabIndex = 46
        Me.GroupControl15.Text = "Período de Recompra"
        '
        'rReCompra
        '
        Me.rReCompra.Location = New System.Drawing.Point(5, 26)
        Me.rReCompra.Name = "rReCompra"
        Me.rReCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rReCompra.Properties.Appearance.Options.UseFont = True
        Me.rReCompra.Properties.Caption = ""
        Me.rReCompra.Size = New System.Drawing.Size(20, 20)
        Me.rReCompra.TabIndex = 15
        '
        'dtFinalReCompra
        '
        Me.dtFinalReCompra.EditValue = Nothing
        Me.dtFinalReCompra.Location = New System.Drawing.Point(199, 25)
        Me.dtFinalReCompra.Name = "dtFinalReCompra"
        Me.dtFinalReCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalReCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalReCompra.Properties.Appearance.Options.UseFont = True
        Me.dtFinalReCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalReCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalReCompra.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalReCompra.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalReCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtFinalReCompra.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(165, 29)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(22, 10)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "ATÉ:"
        '
        'dtInicioReCompra
        '
        Me.dtInicioReCompra.EditValue = Nothing
        Me.dtInicioReCompra.Location = New System.Drawing.Point(54, 25)
        Me.dtInicioReCompra.Name = "dtInicioReCompra"
        Me.dtInicioReCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioReCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioReCompra.Properties.Appearance.Options.UseFont = True
        Me.dtInicioReCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioReCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioReCompra.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioReCompra.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioReCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtInicioReCompra.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(31, 29)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl8.Size = New System.Drawing.Size(17, 10)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "DE:"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.rSemCompra)
        Me.GroupControl14.Controls.Add(Me.dtFinalSemCompra)
        Me.GroupControl14.Controls.Add(Me.LabelControl5)
        Me.GroupControl14.Controls.Add(Me.dtInicioSemCompra)
        Me.GroupControl14.Controls.Add(Me.LabelControl6)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl14.Location = New System.Drawing.Point(0, 329)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(350, 54)
        Me.GroupControl14.TabIndex = 45
        Me.GroupControl14.Text = "Período sem Comprar"
        '
        'rSemCompra
        '
        Me.rSemCompra.Location = New System.Drawing.Point(5, 26)
        Me.rSemCompra.Name = "rSemCompra"
        Me.rSemCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSemCompra.Properties.Appearance.Options.UseFont = True
        Me.rSemCompra.Properties.Caption = ""
        Me.rSemCompra.Size = New System.Drawing.Size(20, 20)
        Me.rSemCompra.TabIndex = 15
        '
        'dtFinalSemCompra
        '
        Me.dtFinalSemCompra.EditValue = Nothing
        Me.dtFinalSemCompra.Location = New System.Drawing.Point(199, 25)
        Me.dtFinalSemCompra.Name = "dtFinalSemCompra"
        Me.dtFinalSemCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalSemCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalSemCompra.Properties.Appearance.Options.UseFont = True
        Me.dtFinalSemCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalSemCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalSemCompra.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalSemCompra.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalSemCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtFinalSemCompra.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(165, 29)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl5.Size = New System.Drawing.Size(22, 10)
        Me.LabelControl5.TabIndex = 14
        Me.LabelControl5.Text = "ATÉ:"
        '
        'dtInicioSemCompra
        '
        Me.dtInicioSemCompra.EditValue = Nothing
        Me.dtInicioSemCompra.Location = New System.Drawing.Point(54, 25)
        Me.dtInicioSemCompra.Name = "dtInicioSemCompra"
        Me.dtInicioSemCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioSemCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioSemCompra.Properties.Appearance.Options.UseFont = True
        Me.dtInicioSemCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioSemCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioSemCompra.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioSemCompra.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioSemCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtInicioSemCompra.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(31, 29)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(17, 10)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "DE:"
        '
        'fraCadastro
        '
        Me.fraCadastro.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCadastro.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCadastro.AppearanceCaption.Options.UseFont = True
        Me.fraCadastro.AppearanceCaption.Options.UseForeColor = True
        Me.fraCadastro.Controls.Add(Me.rCompra)
        Me.fraCadastro.Controls.Add(Me.dtFinalCompra)
        Me.fraCadastro.Controls.Add(Me.LabelControl3)
        Me.fraCadastro.Controls.Add(Me.dtInicioCompra)
        Me.fraCadastro.Controls.Add(Me.LabelControl4)
        Me.fraCadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCadastro.Location = New System.Drawing.Point(0, 275)
        Me.fraCadastro.Name = "fraCadastro"
        Me.fraCadastro.Size = New System.Drawing.Size(350, 54)
        Me.fraCadastro.TabIndex = 39
        Me.fraCadastro.Text = "Período da Compra"
        '
        'rCompra
        '
        Me.rCompra.Location = New System.Drawing.Point(5, 26)
        Me.rCompra.Name = "rCompra"
        Me.rCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCompra.Properties.Appearance.Options.UseFont = True
        Me.rCompra.Properties.Caption = ""
        Me.rCompra.Size = New System.Drawing.Size(20, 20)
        Me.rCompra.TabIndex = 15
        '
        'dtFinalCompra
        '
        Me.dtFinalCompra.EditValue = Nothing
        Me.dtFinalCompra.Location = New System.Drawing.Point(199, 25)
        Me.dtFinalCompra.Name = "dtFinalCompra"
        Me.dtFinalCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtFinalCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalCompra.Properties.Appearance.Options.UseFont = True
        Me.dtFinalCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCompra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtFinalCompra.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(165, 29)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(22, 10)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "ATÉ:"
        '
        'dtInicioCompra
        '
        Me.dtInicioCompra.EditValue = Nothing
        Me.dtInicioCompra.Location = New System.Drawing.Point(54, 25)
        Me.dtInicioCompra.Name = "dtInicioCompra"
        Me.dtInicioCompra.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtInicioCompra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioCompra.Properties.Appearance.Options.UseFont = True
        Me.dtInicioCompra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCompra.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCompra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioCompra.Size = New System.Drawing.Size(105, 24)
        Me.dtInicioCompra.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(31, 29)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(17, 10)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "DE:"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl2)
        Me.PanelControl7.Controls.Add(Me.GroupControl4)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 220)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(350, 55)
        Me.PanelControl7.TabIndex = 43
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.rTamanho)
        Me.GroupControl2.Controls.Add(Me.cTamanho)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(175, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl2.TabIndex = 32
        Me.GroupControl2.Text = "Tamanho"
        '
        'rTamanho
        '
        Me.rTamanho.Location = New System.Drawing.Point(5, 26)
        Me.rTamanho.Name = "rTamanho"
        Me.rTamanho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rTamanho.Properties.Appearance.Options.UseFont = True
        Me.rTamanho.Properties.Caption = ""
        Me.rTamanho.Size = New System.Drawing.Size(20, 20)
        Me.rTamanho.TabIndex = 29
        '
        'cTamanho
        '
        Me.cTamanho.Location = New System.Drawing.Point(28, 23)
        Me.cTamanho.Name = "cTamanho"
        Me.cTamanho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cTamanho.Properties.Appearance.Options.UseFont = True
        Me.cTamanho.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cTamanho.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tamanho", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cTamanho.Properties.DataSource = Me.TamanhoBindingSource
        Me.cTamanho.Properties.DisplayMember = "descricao"
        Me.cTamanho.Properties.DropDownRows = 15
        Me.cTamanho.Properties.ValueMember = "codigo"
        Me.cTamanho.Size = New System.Drawing.Size(140, 24)
        Me.cTamanho.TabIndex = 28
        '
        'TamanhoBindingSource
        '
        Me.TamanhoBindingSource.DataMember = "tamanho"
        Me.TamanhoBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.rCategoria)
        Me.GroupControl4.Controls.Add(Me.cCategoria)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl4.TabIndex = 19
        Me.GroupControl4.Text = "Categoria"
        '
        'rCategoria
        '
        Me.rCategoria.Location = New System.Drawing.Point(5, 26)
        Me.rCategoria.Name = "rCategoria"
        Me.rCategoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCategoria.Properties.Appearance.Options.UseFont = True
        Me.rCategoria.Properties.Caption = ""
        Me.rCategoria.Size = New System.Drawing.Size(20, 20)
        Me.rCategoria.TabIndex = 22
        '
        'cCategoria
        '
        Me.cCategoria.Location = New System.Drawing.Point(28, 23)
        Me.cCategoria.Name = "cCategoria"
        Me.cCategoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cCategoria.Properties.Appearance.Options.UseFont = True
        Me.cCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Categoria", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cCategoria.Properties.DataSource = Me.CategoriaBindingSource
        Me.cCategoria.Properties.DisplayMember = "descricao"
        Me.cCategoria.Properties.DropDownRows = 15
        Me.cCategoria.Properties.ValueMember = "codigo"
        Me.cCategoria.Size = New System.Drawing.Size(139, 24)
        Me.cCategoria.TabIndex = 21
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "categoria"
        Me.CategoriaBindingSource.DataSource = Me.DsProduto
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl1)
        Me.PanelControl6.Controls.Add(Me.GroupControl3)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(350, 55)
        Me.PanelControl6.TabIndex = 42
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.rGenero)
        Me.GroupControl1.Controls.Add(Me.cGenero)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(175, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Gênero"
        '
        'rGenero
        '
        Me.rGenero.Location = New System.Drawing.Point(5, 26)
        Me.rGenero.Name = "rGenero"
        Me.rGenero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGenero.Properties.Appearance.Options.UseFont = True
        Me.rGenero.Properties.Caption = ""
        Me.rGenero.Size = New System.Drawing.Size(20, 20)
        Me.rGenero.TabIndex = 19
        '
        'cGenero
        '
        Me.cGenero.Location = New System.Drawing.Point(28, 23)
        Me.cGenero.Name = "cGenero"
        Me.cGenero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cGenero.Properties.Appearance.Options.UseFont = True
        Me.cGenero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cGenero.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Gênero", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cGenero.Properties.DataSource = Me.GeneroBindingSource
        Me.cGenero.Properties.DisplayMember = "descricao"
        Me.cGenero.Properties.DropDownRows = 15
        Me.cGenero.Properties.ValueMember = "codigo"
        Me.cGenero.Size = New System.Drawing.Size(140, 24)
        Me.cGenero.TabIndex = 18
        '
        'GeneroBindingSource
        '
        Me.GeneroBindingSource.DataMember = "genero"
        Me.GeneroBindingSource.DataSource = Me.DsProduto
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.rMarca)
        Me.GroupControl3.Controls.Add(Me.cMarca)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Marca"
        '
        'rMarca
        '
        Me.rMarca.Location = New System.Drawing.Point(5, 26)
        Me.rMarca.Name = "rMarca"
        Me.rMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMarca.Properties.Appearance.Options.UseFont = True
        Me.rMarca.Properties.Caption = ""
        Me.rMarca.Size = New System.Drawing.Size(20, 20)
        Me.rMarca.TabIndex = 16
        '
        'cMarca
        '
        Me.cMarca.Location = New System.Drawing.Point(28, 23)
        Me.cMarca.Name = "cMarca"
        Me.cMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMarca.Properties.Appearance.Options.UseFont = True
        Me.cMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Marca", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cMarca.Properties.DataSource = Me.MarcaBindingSource
        Me.cMarca.Properties.DisplayMember = "descricao"
        Me.cMarca.Properties.DropDownRows = 15
        Me.cMarca.Properties.ValueMember = "codigo"
        Me.cMarca.Size = New System.Drawing.Size(139, 24)
        Me.cMarca.TabIndex = 15
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.fraGrupo2)
        Me.PanelControl5.Controls.Add(Me.fraGrupo1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(350, 55)
        Me.PanelControl5.TabIndex = 41
        '
        'fraGrupo2
        '
        Me.fraGrupo2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupo2.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo2.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupo2.Controls.Add(Me.rGrupo2)
        Me.fraGrupo2.Controls.Add(Me.cGrupo2)
        Me.fraGrupo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGrupo2.Location = New System.Drawing.Point(175, 2)
        Me.fraGrupo2.Name = "fraGrupo2"
        Me.fraGrupo2.Size = New System.Drawing.Size(173, 51)
        Me.fraGrupo2.TabIndex = 42
        Me.fraGrupo2.Text = "Grupo 2"
        '
        'rGrupo2
        '
        Me.rGrupo2.Location = New System.Drawing.Point(5, 26)
        Me.rGrupo2.Name = "rGrupo2"
        Me.rGrupo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGrupo2.Properties.Appearance.Options.UseFont = True
        Me.rGrupo2.Properties.Caption = ""
        Me.rGrupo2.Size = New System.Drawing.Size(20, 20)
        Me.rGrupo2.TabIndex = 29
        '
        'cGrupo2
        '
        Me.cGrupo2.Location = New System.Drawing.Point(28, 23)
        Me.cGrupo2.Name = "cGrupo2"
        Me.cGrupo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cGrupo2.Properties.Appearance.Options.UseFont = True
        Me.cGrupo2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cGrupo2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo 2", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cGrupo2.Properties.DataSource = Me.Clientesgrupo2BindingSource
        Me.cGrupo2.Properties.DisplayMember = "descricao"
        Me.cGrupo2.Properties.DropDownRows = 15
        Me.cGrupo2.Properties.ValueMember = "codigo"
        Me.cGrupo2.Size = New System.Drawing.Size(140, 24)
        Me.cGrupo2.TabIndex = 28
        '
        'Clientesgrupo2BindingSource
        '
        Me.Clientesgrupo2BindingSource.DataMember = "clientes_grupo2"
        Me.Clientesgrupo2BindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraGrupo1
        '
        Me.fraGrupo1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupo1.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo1.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupo1.Controls.Add(Me.rGrupo1)
        Me.fraGrupo1.Controls.Add(Me.cGrupo1)
        Me.fraGrupo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo1.Location = New System.Drawing.Point(2, 2)
        Me.fraGrupo1.Name = "fraGrupo1"
        Me.fraGrupo1.Size = New System.Drawing.Size(173, 51)
        Me.fraGrupo1.TabIndex = 41
        Me.fraGrupo1.Text = "Grupo 1"
        '
        'rGrupo1
        '
        Me.rGrupo1.Location = New System.Drawing.Point(5, 26)
        Me.rGrupo1.Name = "rGrupo1"
        Me.rGrupo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGrupo1.Properties.Appearance.Options.UseFont = True
        Me.rGrupo1.Properties.Caption = ""
        Me.rGrupo1.Size = New System.Drawing.Size(20, 20)
        Me.rGrupo1.TabIndex = 29
        '
        'cGrupo1
        '
        Me.cGrupo1.Location = New System.Drawing.Point(28, 23)
        Me.cGrupo1.Name = "cGrupo1"
        Me.cGrupo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cGrupo1.Properties.Appearance.Options.UseFont = True
        Me.cGrupo1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cGrupo1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo 1", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cGrupo1.Properties.DataSource = Me.Clientesgrupo1BindingSource
        Me.cGrupo1.Properties.DisplayMember = "descricao"
        Me.cGrupo1.Properties.DropDownRows = 15
        Me.cGrupo1.Properties.ValueMember = "codigo"
        Me.cGrupo1.Size = New System.Drawing.Size(139, 24)
        Me.cGrupo1.TabIndex = 28
        '
        'Clientesgrupo1BindingSource
        '
        Me.Clientesgrupo1BindingSource.DataMember = "clientes_grupo1"
        Me.Clientesgrupo1BindingSource.DataSource = Me.DsClientes
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl7)
        Me.PanelControl4.Controls.Add(Me.GroupControl10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(350, 55)
        Me.PanelControl4.TabIndex = 40
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.rMes)
        Me.GroupControl7.Controls.Add(Me.cMes)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(175, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl7.TabIndex = 23
        Me.GroupControl7.Text = "Mês do Aniversário"
        '
        'rMes
        '
        Me.rMes.Location = New System.Drawing.Point(5, 26)
        Me.rMes.Name = "rMes"
        Me.rMes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMes.Properties.Appearance.Options.UseFont = True
        Me.rMes.Properties.Caption = ""
        Me.rMes.Size = New System.Drawing.Size(20, 20)
        Me.rMes.TabIndex = 26
        '
        'cMes
        '
        Me.cMes.Location = New System.Drawing.Point(28, 23)
        Me.cMes.Name = "cMes"
        Me.cMes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMes.Properties.Appearance.Options.UseFont = True
        Me.cMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cMes.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Mês", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cMes.Properties.DataSource = Me.AmesesBindingSource
        Me.cMes.Properties.DisplayMember = "descricao"
        Me.cMes.Properties.DropDownRows = 15
        Me.cMes.Properties.ValueMember = "codigo"
        Me.cMes.Size = New System.Drawing.Size(140, 24)
        Me.cMes.TabIndex = 25
        '
        'AmesesBindingSource
        '
        Me.AmesesBindingSource.DataMember = "a_meses"
        Me.AmesesBindingSource.DataSource = Me.DsClientes
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GroupControl10.Controls.Add(Me.rEcivil)
        Me.GroupControl10.Controls.Add(Me.cEcivil)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl10.TabIndex = 34
        Me.GroupControl10.Text = "Estado Civil"
        '
        'rEcivil
        '
        Me.rEcivil.Location = New System.Drawing.Point(5, 26)
        Me.rEcivil.Name = "rEcivil"
        Me.rEcivil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rEcivil.Properties.Appearance.Options.UseFont = True
        Me.rEcivil.Properties.Caption = ""
        Me.rEcivil.Size = New System.Drawing.Size(20, 20)
        Me.rEcivil.TabIndex = 16
        '
        'cEcivil
        '
        Me.cEcivil.Location = New System.Drawing.Point(28, 23)
        Me.cEcivil.Name = "cEcivil"
        Me.cEcivil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cEcivil.Properties.Appearance.Options.UseFont = True
        Me.cEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Profissão", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cEcivil.Properties.DataSource = Me.ClientesecivilBindingSource
        Me.cEcivil.Properties.DisplayMember = "descricao"
        Me.cEcivil.Properties.DropDownRows = 15
        Me.cEcivil.Properties.ValueMember = "codigo"
        Me.cEcivil.Size = New System.Drawing.Size(139, 24)
        Me.cEcivil.TabIndex = 15
        '
        'ClientesecivilBindingSource
        '
        Me.ClientesecivilBindingSource.DataMember = "clientes_ecivil"
        Me.ClientesecivilBindingSource.DataSource = Me.DsClientes
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(350, 55)
        Me.PanelControl1.TabIndex = 39
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.cSexo)
        Me.GroupControl5.Controls.Add(Me.rSexo)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(175, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl5.TabIndex = 40
        Me.GroupControl5.Text = "Sexo"
        '
        'cSexo
        '
        Me.cSexo.Location = New System.Drawing.Point(28, 23)
        Me.cSexo.Name = "cSexo"
        Me.cSexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cSexo.Properties.Appearance.Options.UseFont = True
        Me.cSexo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cSexo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cSexo.Properties.DataSource = Me.AsexoBindingSource
        Me.cSexo.Properties.DisplayMember = "descricao"
        Me.cSexo.Properties.ValueMember = "codigo"
        Me.cSexo.Size = New System.Drawing.Size(140, 24)
        Me.cSexo.TabIndex = 31
        '
        'AsexoBindingSource
        '
        Me.AsexoBindingSource.DataMember = "a_sexo"
        Me.AsexoBindingSource.DataSource = Me.DsClientes
        '
        'rSexo
        '
        Me.rSexo.Location = New System.Drawing.Point(5, 26)
        Me.rSexo.Name = "rSexo"
        Me.rSexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSexo.Properties.Appearance.Options.UseFont = True
        Me.rSexo.Properties.Caption = ""
        Me.rSexo.Size = New System.Drawing.Size(20, 20)
        Me.rSexo.TabIndex = 30
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.rPessoa)
        Me.GroupControl6.Controls.Add(Me.cPessoa)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(173, 51)
        Me.GroupControl6.TabIndex = 26
        Me.GroupControl6.Text = "Pessoa"
        '
        'rPessoa
        '
        Me.rPessoa.Location = New System.Drawing.Point(5, 26)
        Me.rPessoa.Name = "rPessoa"
        Me.rPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rPessoa.Properties.Appearance.Options.UseFont = True
        Me.rPessoa.Properties.Caption = ""
        Me.rPessoa.Size = New System.Drawing.Size(20, 20)
        Me.rPessoa.TabIndex = 29
        '
        'cPessoa
        '
        Me.cPessoa.Location = New System.Drawing.Point(28, 23)
        Me.cPessoa.Name = "cPessoa"
        Me.cPessoa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cPessoa.Properties.Appearance.Options.UseFont = True
        Me.cPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cPessoa.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cPessoa.Properties.DataSource = Me.ClientespessoaBindingSource
        Me.cPessoa.Properties.DisplayMember = "descricao"
        Me.cPessoa.Properties.ValueMember = "codigo"
        Me.cPessoa.Size = New System.Drawing.Size(139, 24)
        Me.cPessoa.TabIndex = 28
        '
        'ClientespessoaBindingSource
        '
        Me.ClientespessoaBindingSource.DataMember = "clientes_pessoa"
        Me.ClientespessoaBindingSource.DataSource = Me.DsClientes
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.NavBarControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(125, 704)
        Me.PanelControl2.TabIndex = 36
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navEnviarSMS, Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3, Me.navMassaZenmetec})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 573)
        Me.NavBarControl1.TabIndex = 22
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEnviarSMS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.navMassaZenmetec), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navEnviarSMS
        '
        Me.navEnviarSMS.Appearance.Options.UseTextOptions = True
        Me.navEnviarSMS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navEnviarSMS.Caption = "Enviar SMS"
        Me.navEnviarSMS.ImageOptions.SvgImage = CType(resources.GetObject("navEnviarSMS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEnviarSMS.Name = "navEnviarSMS"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Appearance.Options.UseTextOptions = True
        Me.NavBarItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarItem1.Caption = "Marcar Todos"
        Me.NavBarItem1.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Appearance.Options.UseTextOptions = True
        Me.NavBarItem2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarItem2.Caption = "Marcar +100"
        Me.NavBarItem2.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Appearance.Options.UseTextOptions = True
        Me.NavBarItem3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarItem3.Caption = "Desmarcar Todos"
        Me.NavBarItem3.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'navMassaZenmetec
        '
        Me.navMassaZenmetec.Appearance.Options.UseTextOptions = True
        Me.navMassaZenmetec.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navMassaZenmetec.Caption = "Massa de Dados"
        Me.navMassaZenmetec.ImageOptions.SvgImage = CType(resources.GetObject("navMassaZenmetec.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navMassaZenmetec.Name = "navMassaZenmetec"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.GroupControl11)
        Me.GroupControl9.Controls.Add(Me.GroupControl12)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl9.Location = New System.Drawing.Point(2, 575)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(121, 127)
        Me.GroupControl9.TabIndex = 23
        Me.GroupControl9.Text = "Créditos SMS"
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.lblLimiteMaximo)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl11.Location = New System.Drawing.Point(2, 72)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(117, 50)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Extra"
        '
        'lblLimiteMaximo
        '
        Me.lblLimiteMaximo.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteMaximo.Appearance.Options.UseFont = True
        Me.lblLimiteMaximo.Appearance.Options.UseTextOptions = True
        Me.lblLimiteMaximo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteMaximo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteMaximo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimiteMaximo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteMaximo.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteMaximo.Name = "lblLimiteMaximo"
        Me.lblLimiteMaximo.Size = New System.Drawing.Size(113, 26)
        Me.lblLimiteMaximo.TabIndex = 1
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.lblLimite)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl12.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(117, 50)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Contrato"
        '
        'lblLimite
        '
        Me.lblLimite.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimite.Appearance.Options.UseFont = True
        Me.lblLimite.Appearance.Options.UseTextOptions = True
        Me.lblLimite.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimite.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimite.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimite.Location = New System.Drawing.Point(2, 22)
        Me.lblLimite.Name = "lblLimite"
        Me.lblLimite.Size = New System.Drawing.Size(113, 26)
        Me.lblLimite.TabIndex = 0
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes"
        Me.ClientesBindingSource.DataSource = Me.DsClientes
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.GerarcreditoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(475, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit7, Me.RepositoryItemLookUpEdit8})
        Me.GridControl2.Size = New System.Drawing.Size(509, 704)
        Me.GridControl2.TabIndex = 38
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GerarcreditoBindingSource
        '
        Me.GerarcreditoBindingSource.DataMember = "gerar_credito"
        Me.GerarcreditoBindingSource.DataSource = Me.DsCashBack
        '
        'DsCashBack
        '
        Me.DsCashBack.DataSetName = "dsCashBack"
        Me.DsCashBack.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.colretorno, Me.colmensagem, Me.GridColumn1})
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "N"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn3.Caption = "Marcar"
        Me.GridColumn3.FieldName = "ok"
        Me.GridColumn3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 50
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn4.Caption = "Cliente"
        Me.GridColumn4.FieldName = "nome"
        Me.GridColumn4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nome", "{0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 289
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn5.Caption = "Celular"
        Me.GridColumn5.FieldName = "fonecelular"
        Me.GridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 108
        '
        'colretorno
        '
        Me.colretorno.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colretorno.AppearanceCell.Options.UseFont = True
        Me.colretorno.AppearanceCell.Options.UseTextOptions = True
        Me.colretorno.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretorno.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colretorno.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colretorno.AppearanceHeader.Options.UseFont = True
        Me.colretorno.AppearanceHeader.Options.UseTextOptions = True
        Me.colretorno.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretorno.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colretorno.Caption = "Retorno Envio"
        Me.colretorno.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.colretorno.FieldName = "retorno"
        Me.colretorno.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colretorno.Name = "colretorno"
        Me.colretorno.OptionsColumn.AllowEdit = False
        Me.colretorno.OptionsColumn.AllowFocus = False
        Me.colretorno.Visible = True
        Me.colretorno.VisibleIndex = 3
        Me.colretorno.Width = 66
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("msgretorno", "Retorno Envio", 65, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.CbretornosmsBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "msgretorno"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codretorno"
        '
        'CbretornosmsBindingSource
        '
        Me.CbretornosmsBindingSource.DataMember = "cb_retornosms"
        Me.CbretornosmsBindingSource.DataSource = Me.DsCashBack
        '
        'colmensagem
        '
        Me.colmensagem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmensagem.AppearanceCell.Options.UseFont = True
        Me.colmensagem.AppearanceCell.Options.UseTextOptions = True
        Me.colmensagem.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmensagem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colmensagem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmensagem.AppearanceHeader.Options.UseFont = True
        Me.colmensagem.AppearanceHeader.Options.UseTextOptions = True
        Me.colmensagem.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmensagem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colmensagem.Caption = "Mensagem Retorno"
        Me.colmensagem.ColumnEdit = Me.RepositoryItemLookUpEdit8
        Me.colmensagem.FieldName = "mensagem"
        Me.colmensagem.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmensagem.Name = "colmensagem"
        Me.colmensagem.OptionsColumn.AllowEdit = False
        Me.colmensagem.OptionsColumn.AllowFocus = False
        Me.colmensagem.Visible = True
        Me.colmensagem.VisibleIndex = 4
        Me.colmensagem.Width = 275
        '
        'RepositoryItemLookUpEdit8
        '
        Me.RepositoryItemLookUpEdit8.AutoHeight = False
        Me.RepositoryItemLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit8.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mensagem", "Detalhe do Envio", 61, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit8.DataSource = Me.CbretornosmsBindingSource
        Me.RepositoryItemLookUpEdit8.DisplayMember = "mensagem"
        Me.RepositoryItemLookUpEdit8.Name = "RepositoryItemLookUpEdit8"
        Me.RepositoryItemLookUpEdit8.NullText = ""
        Me.RepositoryItemLookUpEdit8.ValueMember = "codretorno"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.Caption = "Detalhe Erro"
        Me.GridColumn1.FieldName = "errodetalhe"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        '
        'frmCDESC_GerarCupom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCDESC_GerarCupom"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gerar Cupons de Desconto"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        Me.scroll1.ResumeLayout(False)
        CType(Me.fraVelmerexExtra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerexExtra.ResumeLayout(False)
        CType(Me.optGravarRegistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optEnvioVelmerex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.rSemCupomValido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.rLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.rCadastro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCadastro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCadastro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCadastro.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCadastro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        Me.GroupControl15.PerformLayout()
        CType(Me.rReCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalReCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalReCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioReCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioReCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        Me.GroupControl14.PerformLayout()
        CType(Me.rSemCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalSemCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalSemCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioSemCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioSemCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCadastro.ResumeLayout(False)
        Me.fraCadastro.PerformLayout()
        CType(Me.rCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCompra.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCompra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.rTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cTamanho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.rCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.rGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.rMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo2.ResumeLayout(False)
        CType(Me.rGrupo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGrupo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo1.ResumeLayout(False)
        CType(Me.rGrupo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGrupo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.rMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmesesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.rEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.cSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.rPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPessoa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientespessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GerarcreditoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbretornosmsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
