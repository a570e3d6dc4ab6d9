Partial Class frmClientesCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientesCrediario))
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClientesstatuscrediarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientes = New LordaNor.dsClientes()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodpessoa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClientespessoaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcpf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcnpj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodsexo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AsexoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcodecivil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClientesecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcodgrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Clientesgrupo1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colcodgrupo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Clientesgrupo2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldiames = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipologradouro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collogradouro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomplemento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbairro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfonecelular = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfoneres = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfonecom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldatacadastro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraContrato = New DevExpress.XtraEditors.GroupControl()
        Me.txtContrato = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraNome = New DevExpress.XtraEditors.GroupControl()
        Me.txtNome = New DevExpress.XtraEditors.TextEdit()
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optFIltro = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdIncluir = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarContratosLoja = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdContratos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAutorizacoes = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizarValorRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDigital = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFazerAcordo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdExcluir = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOcorrencias = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCorrigirCPF = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerCompras = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAnalisesEfetuadas = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarContratos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLiberaBloqueia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNegativar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdValidarCelularCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesstatuscrediarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientespessoaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraContrato.SuspendLayout()
        CType(Me.txtContrato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNome.SuspendLayout()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCNPJ.SuspendLayout()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optFIltro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Status Crediário"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.GridColumn3.FieldName = "cod_statuscrediario"
        Me.GridColumn3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Crediário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.ClientesstatuscrediarioBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'ClientesstatuscrediarioBindingSource
        '
        Me.ClientesstatuscrediarioBindingSource.DataMember = "clientes_statuscrediario"
        Me.ClientesstatuscrediarioBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Negativado"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemLookUpEdit8
        Me.GridColumn4.FieldName = "negativado"
        Me.GridColumn4.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 7
        '
        'RepositoryItemLookUpEdit8
        '
        Me.RepositoryItemLookUpEdit8.AutoHeight = False
        Me.RepositoryItemLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit8.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sim_nao", "Negativado", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit8.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit8.DisplayMember = "sim_nao"
        Me.RepositoryItemLookUpEdit8.Name = "RepositoryItemLookUpEdit8"
        Me.RepositoryItemLookUpEdit8.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(208, 127)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7, Me.RepositoryItemLookUpEdit8, Me.RepositoryItemLookUpEdit9})
        Me.GridControl1.Size = New System.Drawing.Size(932, 534)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes"
        Me.ClientesBindingSource.DataSource = Me.DsClientes
        '
        'DsClientes
        '
        Me.DsClientes.DataSetName = "dsClientes"
        Me.DsClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colcodpessoa, Me.colcpf, Me.colcnpj, Me.colcodsexo, Me.colcodecivil, Me.colcodgrupo1, Me.colcodgrupo2, Me.colnascimento, Me.coldiames, Me.colcep, Me.coltipologradouro, Me.collogradouro, Me.colnumero, Me.colcomplemento, Me.colbairro, Me.colcidade, Me.colestado, Me.colfonecelular, Me.colfoneres, Me.colfonecom, Me.colemail, Me.GridColumn1, Me.GridColumn2, Me.coldatacadastro, Me.colobs, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        GridFormatRule1.Column = Me.GridColumn3
        GridFormatRule1.ColumnApplyTo = Me.GridColumn3
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Gold
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 3
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.GridColumn3
        GridFormatRule2.ColumnApplyTo = Me.GridColumn3
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 2
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.GridColumn4
        GridFormatRule3.ColumnApplyTo = Me.GridColumn4
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 1
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceCell.Options.UseTextOptions = True
        Me.colnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nome", "{0:n0}")})
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 256
        '
        'colcodpessoa
        '
        Me.colcodpessoa.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodpessoa.AppearanceCell.Options.UseFont = True
        Me.colcodpessoa.AppearanceCell.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodpessoa.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodpessoa.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodpessoa.AppearanceHeader.Options.UseFont = True
        Me.colcodpessoa.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodpessoa.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodpessoa.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodpessoa.Caption = "Pessoa"
        Me.colcodpessoa.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcodpessoa.FieldName = "codpessoa"
        Me.colcodpessoa.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodpessoa.Name = "colcodpessoa"
        Me.colcodpessoa.OptionsColumn.AllowEdit = False
        Me.colcodpessoa.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Pessoa", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ClientespessoaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ClientespessoaBindingSource
        '
        Me.ClientespessoaBindingSource.DataMember = "clientes_pessoa"
        Me.ClientespessoaBindingSource.DataSource = Me.DsClientes
        '
        'colcpf
        '
        Me.colcpf.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcpf.AppearanceCell.Options.UseFont = True
        Me.colcpf.AppearanceCell.Options.UseTextOptions = True
        Me.colcpf.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcpf.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcpf.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcpf.AppearanceHeader.Options.UseFont = True
        Me.colcpf.AppearanceHeader.Options.UseTextOptions = True
        Me.colcpf.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcpf.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcpf.Caption = "CPF"
        Me.colcpf.FieldName = "cpf"
        Me.colcpf.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcpf.Name = "colcpf"
        Me.colcpf.OptionsColumn.AllowEdit = False
        Me.colcpf.OptionsColumn.AllowFocus = False
        '
        'colcnpj
        '
        Me.colcnpj.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcnpj.AppearanceCell.Options.UseFont = True
        Me.colcnpj.AppearanceCell.Options.UseTextOptions = True
        Me.colcnpj.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcnpj.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcnpj.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcnpj.AppearanceHeader.Options.UseFont = True
        Me.colcnpj.AppearanceHeader.Options.UseTextOptions = True
        Me.colcnpj.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcnpj.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcnpj.Caption = "CNPJ"
        Me.colcnpj.FieldName = "cnpj"
        Me.colcnpj.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcnpj.Name = "colcnpj"
        Me.colcnpj.OptionsColumn.AllowEdit = False
        Me.colcnpj.OptionsColumn.AllowFocus = False
        '
        'colcodsexo
        '
        Me.colcodsexo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodsexo.AppearanceCell.Options.UseFont = True
        Me.colcodsexo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodsexo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodsexo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodsexo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodsexo.AppearanceHeader.Options.UseFont = True
        Me.colcodsexo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodsexo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodsexo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodsexo.Caption = "Sexo"
        Me.colcodsexo.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcodsexo.FieldName = "codsexo"
        Me.colcodsexo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodsexo.Name = "colcodsexo"
        Me.colcodsexo.OptionsColumn.AllowEdit = False
        Me.colcodsexo.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.AsexoBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'AsexoBindingSource
        '
        Me.AsexoBindingSource.DataMember = "a_sexo"
        Me.AsexoBindingSource.DataSource = Me.DsClientes
        '
        'colcodecivil
        '
        Me.colcodecivil.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodecivil.AppearanceCell.Options.UseFont = True
        Me.colcodecivil.AppearanceCell.Options.UseTextOptions = True
        Me.colcodecivil.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodecivil.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodecivil.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodecivil.AppearanceHeader.Options.UseFont = True
        Me.colcodecivil.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodecivil.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodecivil.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodecivil.Caption = "Estado Civil"
        Me.colcodecivil.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcodecivil.FieldName = "codecivil"
        Me.colcodecivil.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodecivil.Name = "colcodecivil"
        Me.colcodecivil.OptionsColumn.AllowEdit = False
        Me.colcodecivil.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.ClientesecivilBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'ClientesecivilBindingSource
        '
        Me.ClientesecivilBindingSource.DataMember = "clientes_ecivil"
        Me.ClientesecivilBindingSource.DataSource = Me.DsClientes
        '
        'colcodgrupo1
        '
        Me.colcodgrupo1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodgrupo1.AppearanceCell.Options.UseFont = True
        Me.colcodgrupo1.AppearanceCell.Options.UseTextOptions = True
        Me.colcodgrupo1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodgrupo1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodgrupo1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodgrupo1.AppearanceHeader.Options.UseFont = True
        Me.colcodgrupo1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodgrupo1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodgrupo1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodgrupo1.Caption = "Grupo 1"
        Me.colcodgrupo1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodgrupo1.FieldName = "codgrupo1"
        Me.colcodgrupo1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodgrupo1.Name = "colcodgrupo1"
        Me.colcodgrupo1.OptionsColumn.AllowEdit = False
        Me.colcodgrupo1.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo 1", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.Clientesgrupo1BindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'Clientesgrupo1BindingSource
        '
        Me.Clientesgrupo1BindingSource.DataMember = "clientes_grupo1"
        Me.Clientesgrupo1BindingSource.DataSource = Me.DsClientes
        '
        'colcodgrupo2
        '
        Me.colcodgrupo2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodgrupo2.AppearanceCell.Options.UseFont = True
        Me.colcodgrupo2.AppearanceCell.Options.UseTextOptions = True
        Me.colcodgrupo2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodgrupo2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodgrupo2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodgrupo2.AppearanceHeader.Options.UseFont = True
        Me.colcodgrupo2.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodgrupo2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodgrupo2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodgrupo2.Caption = "Grupo 2"
        Me.colcodgrupo2.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcodgrupo2.FieldName = "codgrupo2"
        Me.colcodgrupo2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodgrupo2.Name = "colcodgrupo2"
        Me.colcodgrupo2.OptionsColumn.AllowEdit = False
        Me.colcodgrupo2.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo 2", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.Clientesgrupo2BindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'Clientesgrupo2BindingSource
        '
        Me.Clientesgrupo2BindingSource.DataMember = "clientes_grupo2"
        Me.Clientesgrupo2BindingSource.DataSource = Me.DsClientes
        '
        'colnascimento
        '
        Me.colnascimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnascimento.AppearanceCell.Options.UseFont = True
        Me.colnascimento.AppearanceCell.Options.UseTextOptions = True
        Me.colnascimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnascimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnascimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnascimento.AppearanceHeader.Options.UseFont = True
        Me.colnascimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colnascimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnascimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.OptionsColumn.AllowEdit = False
        Me.colnascimento.OptionsColumn.AllowFocus = False
        '
        'coldiames
        '
        Me.coldiames.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiames.AppearanceCell.Options.UseFont = True
        Me.coldiames.AppearanceCell.Options.UseTextOptions = True
        Me.coldiames.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiames.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiames.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiames.AppearanceHeader.Options.UseFont = True
        Me.coldiames.AppearanceHeader.Options.UseTextOptions = True
        Me.coldiames.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiames.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiames.Caption = "Dia/Mês Nascimento"
        Me.coldiames.FieldName = "diames"
        Me.coldiames.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coldiames.Name = "coldiames"
        Me.coldiames.OptionsColumn.AllowEdit = False
        Me.coldiames.OptionsColumn.AllowFocus = False
        '
        'colcep
        '
        Me.colcep.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcep.AppearanceCell.Options.UseFont = True
        Me.colcep.AppearanceCell.Options.UseTextOptions = True
        Me.colcep.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcep.AppearanceHeader.Options.UseFont = True
        Me.colcep.AppearanceHeader.Options.UseTextOptions = True
        Me.colcep.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcep.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.Caption = "CEP"
        Me.colcep.FieldName = "cep"
        Me.colcep.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcep.Name = "colcep"
        Me.colcep.OptionsColumn.AllowEdit = False
        Me.colcep.OptionsColumn.AllowFocus = False
        '
        'coltipologradouro
        '
        Me.coltipologradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipologradouro.AppearanceCell.Options.UseFont = True
        Me.coltipologradouro.AppearanceCell.Options.UseTextOptions = True
        Me.coltipologradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipologradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipologradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipologradouro.AppearanceHeader.Options.UseFont = True
        Me.coltipologradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.coltipologradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipologradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipologradouro.Caption = "Tipo de Logradouro"
        Me.coltipologradouro.FieldName = "tipologradouro"
        Me.coltipologradouro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coltipologradouro.Name = "coltipologradouro"
        Me.coltipologradouro.OptionsColumn.AllowEdit = False
        Me.coltipologradouro.OptionsColumn.AllowFocus = False
        '
        'collogradouro
        '
        Me.collogradouro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collogradouro.AppearanceCell.Options.UseFont = True
        Me.collogradouro.AppearanceCell.Options.UseTextOptions = True
        Me.collogradouro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collogradouro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collogradouro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collogradouro.AppearanceHeader.Options.UseFont = True
        Me.collogradouro.AppearanceHeader.Options.UseTextOptions = True
        Me.collogradouro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collogradouro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collogradouro.Caption = "Logradouro"
        Me.collogradouro.FieldName = "logradouro"
        Me.collogradouro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.collogradouro.Name = "collogradouro"
        Me.collogradouro.OptionsColumn.AllowEdit = False
        Me.collogradouro.OptionsColumn.AllowFocus = False
        '
        'colnumero
        '
        Me.colnumero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnumero.AppearanceCell.Options.UseFont = True
        Me.colnumero.AppearanceCell.Options.UseTextOptions = True
        Me.colnumero.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnumero.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnumero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnumero.AppearanceHeader.Options.UseFont = True
        Me.colnumero.AppearanceHeader.Options.UseTextOptions = True
        Me.colnumero.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnumero.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnumero.Caption = "Número"
        Me.colnumero.FieldName = "numero"
        Me.colnumero.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnumero.Name = "colnumero"
        Me.colnumero.OptionsColumn.AllowEdit = False
        Me.colnumero.OptionsColumn.AllowFocus = False
        '
        'colcomplemento
        '
        Me.colcomplemento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomplemento.AppearanceCell.Options.UseFont = True
        Me.colcomplemento.AppearanceCell.Options.UseTextOptions = True
        Me.colcomplemento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomplemento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomplemento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomplemento.AppearanceHeader.Options.UseFont = True
        Me.colcomplemento.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomplemento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomplemento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomplemento.Caption = "Complemento"
        Me.colcomplemento.FieldName = "complemento"
        Me.colcomplemento.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcomplemento.Name = "colcomplemento"
        Me.colcomplemento.OptionsColumn.AllowEdit = False
        Me.colcomplemento.OptionsColumn.AllowFocus = False
        '
        'colbairro
        '
        Me.colbairro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbairro.AppearanceCell.Options.UseFont = True
        Me.colbairro.AppearanceCell.Options.UseTextOptions = True
        Me.colbairro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbairro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbairro.AppearanceHeader.Options.UseFont = True
        Me.colbairro.AppearanceHeader.Options.UseTextOptions = True
        Me.colbairro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbairro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.Caption = "Bairro"
        Me.colbairro.FieldName = "bairro"
        Me.colbairro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colbairro.Name = "colbairro"
        Me.colbairro.OptionsColumn.AllowEdit = False
        Me.colbairro.OptionsColumn.AllowFocus = False
        '
        'colcidade
        '
        Me.colcidade.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcidade.AppearanceCell.Options.UseFont = True
        Me.colcidade.AppearanceCell.Options.UseTextOptions = True
        Me.colcidade.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcidade.AppearanceHeader.Options.UseFont = True
        Me.colcidade.AppearanceHeader.Options.UseTextOptions = True
        Me.colcidade.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcidade.Name = "colcidade"
        Me.colcidade.OptionsColumn.AllowEdit = False
        Me.colcidade.OptionsColumn.AllowFocus = False
        '
        'colestado
        '
        Me.colestado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestado.AppearanceCell.Options.UseFont = True
        Me.colestado.AppearanceCell.Options.UseTextOptions = True
        Me.colestado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestado.AppearanceHeader.Options.UseFont = True
        Me.colestado.AppearanceHeader.Options.UseTextOptions = True
        Me.colestado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colestado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.Caption = "Estado"
        Me.colestado.FieldName = "estado"
        Me.colestado.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colestado.Name = "colestado"
        Me.colestado.OptionsColumn.AllowEdit = False
        Me.colestado.OptionsColumn.AllowFocus = False
        '
        'colfonecelular
        '
        Me.colfonecelular.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecelular.AppearanceCell.Options.UseFont = True
        Me.colfonecelular.AppearanceCell.Options.UseTextOptions = True
        Me.colfonecelular.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecelular.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecelular.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecelular.AppearanceHeader.Options.UseFont = True
        Me.colfonecelular.AppearanceHeader.Options.UseTextOptions = True
        Me.colfonecelular.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecelular.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecelular.Caption = "Fone Celular"
        Me.colfonecelular.FieldName = "fonecelular"
        Me.colfonecelular.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfonecelular.Name = "colfonecelular"
        Me.colfonecelular.OptionsColumn.AllowEdit = False
        Me.colfonecelular.OptionsColumn.AllowFocus = False
        Me.colfonecelular.Visible = True
        Me.colfonecelular.VisibleIndex = 1
        Me.colfonecelular.Width = 102
        '
        'colfoneres
        '
        Me.colfoneres.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfoneres.AppearanceCell.Options.UseFont = True
        Me.colfoneres.AppearanceCell.Options.UseTextOptions = True
        Me.colfoneres.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfoneres.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfoneres.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfoneres.AppearanceHeader.Options.UseFont = True
        Me.colfoneres.AppearanceHeader.Options.UseTextOptions = True
        Me.colfoneres.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfoneres.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfoneres.Caption = "Fone Residencial"
        Me.colfoneres.FieldName = "foneres"
        Me.colfoneres.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfoneres.Name = "colfoneres"
        Me.colfoneres.OptionsColumn.AllowEdit = False
        Me.colfoneres.OptionsColumn.AllowFocus = False
        '
        'colfonecom
        '
        Me.colfonecom.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecom.AppearanceCell.Options.UseFont = True
        Me.colfonecom.AppearanceCell.Options.UseTextOptions = True
        Me.colfonecom.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecom.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecom.AppearanceHeader.Options.UseFont = True
        Me.colfonecom.AppearanceHeader.Options.UseTextOptions = True
        Me.colfonecom.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecom.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecom.Caption = "Fone Comercial"
        Me.colfonecom.FieldName = "fonecom"
        Me.colfonecom.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfonecom.Name = "colfonecom"
        Me.colfonecom.OptionsColumn.AllowEdit = False
        Me.colfonecom.OptionsColumn.AllowFocus = False
        '
        'colemail
        '
        Me.colemail.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemail.AppearanceCell.Options.UseFont = True
        Me.colemail.AppearanceCell.Options.UseTextOptions = True
        Me.colemail.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colemail.AppearanceHeader.Options.UseFont = True
        Me.colemail.AppearanceHeader.Options.UseTextOptions = True
        Me.colemail.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemail.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemail.Caption = "E-mail"
        Me.colemail.FieldName = "email"
        Me.colemail.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colemail.Name = "colemail"
        Me.colemail.OptionsColumn.AllowEdit = False
        Me.colemail.OptionsColumn.AllowFocus = False
        Me.colemail.Visible = True
        Me.colemail.VisibleIndex = 2
        Me.colemail.Width = 157
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Data Cadastro"
        Me.GridColumn1.FieldName = "datacadastroincial"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 106
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Loja Cadastro"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.GridColumn2.FieldName = "cod_lojacadastro"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 115
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja de Cadastro")})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit6.DropDownRows = 12
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.NullText = ""
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'coldatacadastro
        '
        Me.coldatacadastro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacadastro.AppearanceCell.Options.UseFont = True
        Me.coldatacadastro.AppearanceCell.Options.UseTextOptions = True
        Me.coldatacadastro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacadastro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacadastro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacadastro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacadastro.AppearanceHeader.Options.UseFont = True
        Me.coldatacadastro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatacadastro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacadastro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacadastro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacadastro.Caption = "Última Atualização"
        Me.coldatacadastro.FieldName = "datacadastro"
        Me.coldatacadastro.Name = "coldatacadastro"
        Me.coldatacadastro.OptionsColumn.AllowEdit = False
        Me.coldatacadastro.OptionsColumn.AllowFocus = False
        Me.coldatacadastro.Visible = True
        Me.coldatacadastro.VisibleIndex = 5
        Me.coldatacadastro.Width = 105
        '
        'colobs
        '
        Me.colobs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceCell.Options.UseFont = True
        Me.colobs.AppearanceCell.Options.UseTextOptions = True
        Me.colobs.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceHeader.Options.UseFont = True
        Me.colobs.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.OptionsColumn.AllowFocus = False
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Usuário Cadastro"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit9
        Me.GridColumn5.FieldName = "cod_usuariocadastro"
        Me.GridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit9
        '
        Me.RepositoryItemLookUpEdit9.AutoHeight = False
        Me.RepositoryItemLookUpEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit9.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Usuário Cadastro")})
        Me.RepositoryItemLookUpEdit9.DataSource = Me.UsuarioBindingSource
        Me.RepositoryItemLookUpEdit9.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit9.Name = "RepositoryItemLookUpEdit9"
        Me.RepositoryItemLookUpEdit9.ValueMember = "codigo"
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Filtrar"
        '
        'fraContrato
        '
        Me.fraContrato.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraContrato.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraContrato.AppearanceCaption.Options.UseFont = True
        Me.fraContrato.AppearanceCaption.Options.UseForeColor = True
        Me.fraContrato.Controls.Add(Me.txtContrato)
        Me.fraContrato.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraContrato.Location = New System.Drawing.Point(2, 276)
        Me.fraContrato.Name = "fraContrato"
        Me.fraContrato.Size = New System.Drawing.Size(204, 56)
        Me.fraContrato.TabIndex = 6
        Me.fraContrato.Text = "Nº do Contrato"
        Me.fraContrato.Visible = False
        '
        'txtContrato
        '
        Me.txtContrato.EditValue = ""
        Me.txtContrato.EnterMoveNextControl = True
        Me.txtContrato.Location = New System.Drawing.Point(3, 26)
        Me.txtContrato.Name = "txtContrato"
        Me.txtContrato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContrato.Properties.Appearance.Options.UseFont = True
        Me.txtContrato.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContrato.Properties.MaxLength = 15
        Me.txtContrato.Size = New System.Drawing.Size(196, 24)
        Me.txtContrato.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(73, 60)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Últimos 20 Cadastros"
        '
        'fraNome
        '
        Me.fraNome.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNome.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNome.AppearanceCaption.Options.UseFont = True
        Me.fraNome.AppearanceCaption.Options.UseForeColor = True
        Me.fraNome.Controls.Add(Me.txtNome)
        Me.fraNome.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraNome.Location = New System.Drawing.Point(2, 220)
        Me.fraNome.Name = "fraNome"
        Me.fraNome.Size = New System.Drawing.Size(204, 56)
        Me.fraNome.TabIndex = 2
        Me.fraNome.Text = "Parte do Nome"
        Me.fraNome.Visible = False
        '
        'txtNome
        '
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(3, 26)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Properties.Appearance.Options.UseFont = True
        Me.txtNome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Size = New System.Drawing.Size(196, 24)
        Me.txtNome.TabIndex = 0
        '
        'fraCNPJ
        '
        Me.fraCNPJ.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCNPJ.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCNPJ.AppearanceCaption.Options.UseFont = True
        Me.fraCNPJ.AppearanceCaption.Options.UseForeColor = True
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.fraCNPJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCNPJ.Location = New System.Drawing.Point(2, 164)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(204, 56)
        Me.fraCNPJ.TabIndex = 4
        Me.fraCNPJ.Text = "CNPJ"
        Me.fraCNPJ.Visible = False
        '
        'txtCNPJ
        '
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(3, 26)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseBackColor = True
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCNPJ.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCNPJ.Properties.MaskSettings.Set("mask", "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}")
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(196, 24)
        Me.txtCNPJ.TabIndex = 1
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCPF.Location = New System.Drawing.Point(2, 108)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(204, 56)
        Me.fraCPF.TabIndex = 0
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(3, 26)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseBackColor = True
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCPF.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCPF.Properties.MaskSettings.Set("mask", "\d\d\d\.\d\d\d\.\d\d\d-\d\d")
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(196, 24)
        Me.txtCPF.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optFIltro)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 106)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Filtro"
        '
        'optFIltro
        '
        Me.optFIltro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optFIltro.Location = New System.Drawing.Point(2, 22)
        Me.optFIltro.Name = "optFIltro"
        Me.optFIltro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFIltro.Properties.Appearance.Options.UseFont = True
        Me.optFIltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "CPF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "CNPJ"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Nome"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Contrato")})
        Me.optFIltro.Size = New System.Drawing.Size(200, 82)
        Me.optFIltro.TabIndex = 1
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 0
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup1.Appearance.Options.UseFont = True
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 583
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.fraContrato)
        Me.PanelControl17.Controls.Add(Me.fraNome)
        Me.PanelControl17.Controls.Add(Me.fraCNPJ)
        Me.PanelControl17.Controls.Add(Me.fraCPF)
        Me.PanelControl17.Controls.Add(Me.GroupControl4)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 628)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Controls.Add(Me.SimpleButton1)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 332)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdIncluir, Me.cmdAlterar, Me.cmdEditarContratosLoja, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdContratos, Me.cmdAutorizacoes, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdFornecedor, Me.cmdAtualizarValorRecebido, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.cmdDigital, Me.cmdFazerAcordo, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem13, Me.BarSubItem5, Me.cmdExcluir, Me.cmdCorrigirCPF, Me.cmdVerCompras, Me.cmdOcorrencias, Me.cmdAnalisesEfetuadas, Me.cmdEditarContratos, Me.cmdLiberaBloqueia, Me.cmdNegativar, Me.cmdValidarCelularCliente, Me.cmdImprimir, Me.BarSubItem6, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21})
        Me.RibbonControl1.Location = New System.Drawing.Point(208, 0)
        Me.RibbonControl1.MaxItemId = 65
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(932, 127)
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
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        'cmdIncluir
        '
        Me.cmdIncluir.Caption = "Novo & Cliente"
        Me.cmdIncluir.Id = 3
        Me.cmdIncluir.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Tag = "550100010"
        '
        'cmdAlterar
        '
        Me.cmdAlterar.Caption = "Editar Cadastro"
        Me.cmdAlterar.Id = 4
        Me.cmdAlterar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Tag = "550100020"
        '
        'cmdEditarContratosLoja
        '
        Me.cmdEditarContratosLoja.Caption = "Editar Contratos"
        Me.cmdEditarContratosLoja.Id = 5
        Me.cmdEditarContratosLoja.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarContratosLoja.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarContratosLoja.Name = "cmdEditarContratosLoja"
        Me.cmdEditarContratosLoja.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdEditarContratosLoja.Tag = "550100025"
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
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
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
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Excluir Cliente"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdContratos
        '
        Me.cmdContratos.Caption = "Contratos do Cliente"
        Me.cmdContratos.Id = 19
        Me.cmdContratos.ImageOptions.SvgImage = CType(resources.GetObject("cmdContratos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdContratos.Name = "cmdContratos"
        Me.cmdContratos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdContratos.Tag = "550100040"
        '
        'cmdAutorizacoes
        '
        Me.cmdAutorizacoes.Caption = "Simular e Contratar"
        Me.cmdAutorizacoes.Id = 20
        Me.cmdAutorizacoes.ImageOptions.SvgImage = CType(resources.GetObject("cmdAutorizacoes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAutorizacoes.Name = "cmdAutorizacoes"
        Me.cmdAutorizacoes.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdAutorizacoes.Tag = "550100050"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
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
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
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
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdFornecedor), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAtualizarValorRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCancelarPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdReceber), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdStatusRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAbrirPedido)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'cmdFornecedor
        '
        Me.cmdFornecedor.Caption = "Cadastro do Fornecedor"
        Me.cmdFornecedor.Id = 34
        Me.cmdFornecedor.Name = "cmdFornecedor"
        Me.cmdFornecedor.Tag = "100100060"
        '
        'cmdAtualizarValorRecebido
        '
        Me.cmdAtualizarValorRecebido.Caption = "Atualizar Recebido e à Receber"
        Me.cmdAtualizarValorRecebido.Id = 35
        Me.cmdAtualizarValorRecebido.Name = "cmdAtualizarValorRecebido"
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
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem24), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem25)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Salvar"
        Me.BarButtonItem24.Id = 42
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Excluir"
        Me.BarButtonItem25.Id = 43
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Sair"
        Me.BarButtonItem26.Id = 44
        Me.BarButtonItem26.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem26.Name = "BarButtonItem26"
        Me.BarButtonItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'cmdDigital
        '
        Me.cmdDigital.Caption = "Arquivo Digital"
        Me.cmdDigital.Id = 45
        Me.cmdDigital.ImageOptions.SvgImage = CType(resources.GetObject("cmdDigital.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDigital.Name = "cmdDigital"
        Me.cmdDigital.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdDigital.Tag = "550100060"
        '
        'cmdFazerAcordo
        '
        Me.cmdFazerAcordo.Caption = "Fazer Acordo"
        Me.cmdFazerAcordo.Id = 46
        Me.cmdFazerAcordo.ImageOptions.SvgImage = CType(resources.GetObject("cmdFazerAcordo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFazerAcordo.Name = "cmdFazerAcordo"
        Me.cmdFazerAcordo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdFazerAcordo.Tag = "550100070"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 47
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 48
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Id = 49
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Outras Opções"
        Me.BarSubItem5.Id = 50
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluir), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdOcorrencias), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCorrigirCPF), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVerCompras)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Caption = "Excluir Cliente"
        Me.cmdExcluir.Id = 51
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Tag = "550100030"
        '
        'cmdOcorrencias
        '
        Me.cmdOcorrencias.Caption = "Ocorrências"
        Me.cmdOcorrencias.Id = 54
        Me.cmdOcorrencias.Name = "cmdOcorrencias"
        Me.cmdOcorrencias.Tag = "550100080"
        '
        'cmdCorrigirCPF
        '
        Me.cmdCorrigirCPF.Caption = "Corrigir CPF"
        Me.cmdCorrigirCPF.Id = 52
        Me.cmdCorrigirCPF.Name = "cmdCorrigirCPF"
        Me.cmdCorrigirCPF.Tag = "550100085"
        '
        'cmdVerCompras
        '
        Me.cmdVerCompras.Caption = "Ver Compras"
        Me.cmdVerCompras.Id = 53
        Me.cmdVerCompras.Name = "cmdVerCompras"
        Me.cmdVerCompras.Tag = "550100087"
        '
        'cmdAnalisesEfetuadas
        '
        Me.cmdAnalisesEfetuadas.Caption = "Análises Efetuadas"
        Me.cmdAnalisesEfetuadas.Id = 55
        Me.cmdAnalisesEfetuadas.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnalisesEfetuadas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnalisesEfetuadas.Name = "cmdAnalisesEfetuadas"
        Me.cmdAnalisesEfetuadas.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdAnalisesEfetuadas.Tag = "550100090"
        '
        'cmdEditarContratos
        '
        Me.cmdEditarContratos.Caption = "Editar Contratos"
        Me.cmdEditarContratos.Id = 56
        Me.cmdEditarContratos.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarContratos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarContratos.Name = "cmdEditarContratos"
        Me.cmdEditarContratos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdEditarContratos.Tag = "550100100"
        '
        'cmdLiberaBloqueia
        '
        Me.cmdLiberaBloqueia.Caption = "Liberar e Bloquear Cliente"
        Me.cmdLiberaBloqueia.Id = 57
        Me.cmdLiberaBloqueia.ImageOptions.SvgImage = CType(resources.GetObject("cmdLiberaBloqueia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLiberaBloqueia.Name = "cmdLiberaBloqueia"
        Me.cmdLiberaBloqueia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdLiberaBloqueia.Tag = "550100110"
        '
        'cmdNegativar
        '
        Me.cmdNegativar.Caption = "Mudar Negativação"
        Me.cmdNegativar.Id = 58
        Me.cmdNegativar.ImageOptions.SvgImage = CType(resources.GetObject("cmdNegativar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNegativar.Name = "cmdNegativar"
        Me.cmdNegativar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdNegativar.Tag = "550100120"
        '
        'cmdValidarCelularCliente
        '
        Me.cmdValidarCelularCliente.Caption = "Validar Celular"
        Me.cmdValidarCelularCliente.Id = 59
        Me.cmdValidarCelularCliente.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarCelularCliente.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarCelularCliente.Name = "cmdValidarCelularCliente"
        Me.cmdValidarCelularCliente.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdValidarCelularCliente.Tag = "550100125"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Caption = "Imprimir e Exportar"
        Me.cmdImprimir.Id = 60
        Me.cmdImprimir.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cmdImprimir.Tag = "550100130"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Layout"
        Me.BarSubItem6.Id = 61
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Salvar"
        Me.BarButtonItem19.Id = 62
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Excluir"
        Me.BarButtonItem20.Id = 63
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Sair"
        Me.BarButtonItem21.Id = 64
        Me.BarButtonItem21.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem21.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções Loja"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdIncluir)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAlterar)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEditarContratosLoja)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdContratos)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAutorizacoes)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDigital)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdFazerAcordo)
        Me.tilPrincipal.ItemLinks.Add(Me.BarSubItem5)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.BarButtonItem26)
        Me.ribG3.Name = "ribG3"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Opções Retaguarda"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdAnalisesEfetuadas)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdEditarContratos)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdLiberaBloqueia)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdNegativar)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdValidarCelularCliente)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdImprimir)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'frmClientesCrediario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1140, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmClientesCrediario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cadastro de Clientes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesstatuscrediarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientespessoaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsexoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clientesgrupo2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraContrato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraContrato.ResumeLayout(False)
        CType(Me.txtContrato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraNome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNome.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optFIltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
