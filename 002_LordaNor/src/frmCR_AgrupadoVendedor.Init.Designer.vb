Partial Class frmCR_AgrupadoVendedor

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colqtde_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.DsProduto = New dsProduto()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgrupadovendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New dsCR()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.colmeta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colatingemeta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.metaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New dsVenda()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.VendatipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbGrupo = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCategoria = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.RadioGroup4 = New DevExpress.XtraEditors.RadioGroup()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedortipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbGenero = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.optGenero = New DevExpress.XtraEditors.RadioGroup()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.fraPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtCadastro = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.optDtCadastro = New DevExpress.XtraEditors.RadioGroup()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AgrupadovendedorBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit5})
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendedorBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.DataSource = Me.VendedortipoBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_loja, Me.colqtde_total, Me.colqtde_vendas, Me.colvalor_total, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colmeta, Me.colatingemeta, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colcod_loja
        '
        Me.colcod_loja.Caption = "Loja"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colcod_loja.FieldName = "cod_loja"
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 1
        '
        'colqtde_total
        '
        Me.colqtde_total.Caption = "Qtde total"
        Me.colqtde_total.FieldName = "qtde_total"
        Me.colqtde_total.Name = "colqtde_total"
        Me.colqtde_total.OptionsColumn.AllowEdit = False
        Me.colqtde_total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_total", "{0:n2}")})
        Me.colqtde_total.Visible = True
        Me.colqtde_total.VisibleIndex = 3
        '
        'colqtde_vendas
        '
        Me.colqtde_vendas.Caption = "Qtde vendas"
        Me.colqtde_vendas.FieldName = "qtde_vendas"
        Me.colqtde_vendas.Name = "colqtde_vendas"
        Me.colqtde_vendas.OptionsColumn.AllowEdit = False
        Me.colqtde_vendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_vendas", "{0:n2}")})
        Me.colqtde_vendas.Visible = True
        Me.colqtde_vendas.VisibleIndex = 4
        '
        'colvalor_total
        '
        Me.colvalor_total.Caption = "Valor total"
        Me.colvalor_total.FieldName = "valor_total"
        Me.colvalor_total.Name = "colvalor_total"
        Me.colvalor_total.OptionsColumn.AllowEdit = False
        Me.colvalor_total.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_total", "{0:n2}")})
        Me.colvalor_total.Visible = True
        Me.colvalor_total.VisibleIndex = 5
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "PA"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "valor_PA"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Meta do Período"
        Me.GridColumn2.FieldName = "metaperiodoreais"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.Text = "Filtrar"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(194, 24)
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(194, 24)
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit1.Properties.DataSource = Me.MarcaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.DropDownRows = 15
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Size = New System.Drawing.Size(194, 24)
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup1.Size = New System.Drawing.Size(200, 32)
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair})
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 662)
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navPrincipal
        '
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navImprimir
        '
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Vendedor"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn3.FieldName = "cod_vendedor"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 64)
        '
        'colmeta
        '
        Me.colmeta.Caption = "Meta"
        Me.colmeta.FieldName = "meta"
        Me.colmeta.Name = "colmeta"
        Me.colmeta.OptionsColumn.AllowEdit = False
        Me.colmeta.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "meta", "{0:n2}")})
        Me.colmeta.Visible = True
        Me.colmeta.VisibleIndex = 7
        '
        'colatingemeta
        '
        Me.colatingemeta.Caption = "% Atingido da Meta do Período"
        Me.colatingemeta.DisplayFormat.FormatString = "n2"
        Me.colatingemeta.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colatingemeta.FieldName = "metaperiodo"
        Me.colatingemeta.Name = "colatingemeta"
        Me.colatingemeta.OptionsColumn.AllowEdit = False
        Me.colatingemeta.Visible = True
        Me.colatingemeta.VisibleIndex = 9
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraLayout
        '
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(204, 76)
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(200, 24)
        Me.cmdExcluirLayout.Text = "Excluir Layout"
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(200, 24)
        Me.cmdSalvarLayout.Text = "Salvar Layout"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Diferença da Meta do Período"
        Me.GridColumn4.FieldName = "metaperiododif"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 10
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit3.Properties.DataSource = Me.VendatipoBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descricao"
        Me.LookUpEdit3.Properties.DropDownRows = 15
        Me.LookUpEdit3.Properties.ValueMember = "codigo"
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Size = New System.Drawing.Size(194, 24)
        '
        'RadioGroup3
        '
        Me.RadioGroup3.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup3.Size = New System.Drawing.Size(200, 32)
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup2.Size = New System.Drawing.Size(200, 32)
        '
        'cmbGrupo
        '
        Me.cmbGrupo.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Size = New System.Drawing.Size(194, 24)
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.cmbCategoria)
        Me.GroupControl5.Controls.Add(Me.RadioGroup4)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl5.Text = "Categoria"
        '
        'cmbCategoria
        '
        Me.cmbCategoria.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbCategoria.Name = "cmbCategoria"
        Me.cmbCategoria.Size = New System.Drawing.Size(194, 24)
        '
        'RadioGroup4
        '
        Me.RadioGroup4.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup4.Name = "RadioGroup4"
        Me.RadioGroup4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup4.Size = New System.Drawing.Size(200, 32)
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tipo de Vendedor"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn5.FieldName = "cod_tipo"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        '
        'cmbGenero
        '
        Me.cmbGenero.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbGenero.Name = "cmbGenero"
        Me.cmbGenero.Size = New System.Drawing.Size(194, 24)
        '
        'optGenero
        '
        Me.optGenero.Dock = System.Windows.Forms.DockStyle.Top
        Me.optGenero.Name = "optGenero"
        Me.optGenero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optGenero.Size = New System.Drawing.Size(200, 32)
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = ""
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl3.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl3.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl3.Text = "Filtros"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer2
        Me.NavBarGroup1.GroupClientHeight = 583
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl2)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.fraPeriodo)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl13)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl4)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl1)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl12)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.GroupControl5)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.fraLayout)
        Me.NavBarGroupControlContainer2.Controls.Add(Me.PanelControl3)
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(208, 629)
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        '
        'PanelControl4
        '
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(204, 64)
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.cmbGrupo)
        Me.GroupControl12.Controls.Add(Me.RadioGroup2)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl12.Text = "Grupo"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl1.Controls.Add(Me.RadioGroup1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl1.Text = "Marca"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LookUpEdit3)
        Me.GroupControl4.Controls.Add(Me.RadioGroup3)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl4.Text = "Tipo de Venda"
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.cmbGenero)
        Me.GroupControl13.Controls.Add(Me.optGenero)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl13.Text = "Gênero"
        '
        'fraPeriodo
        '
        Me.fraPeriodo.Controls.Add(Me.dtInicio)
        Me.fraPeriodo.Controls.Add(Me.dtFinal)
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(204, 76)
        Me.fraPeriodo.Text = "Período"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = ""
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = ""
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = ""
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = ""
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = ""
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.dtCadastro)
        Me.GroupControl2.Controls.Add(Me.optDtCadastro)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 108)
        Me.GroupControl2.Text = "Dt Cadastro"
        '
        'dtCadastro
        '
        Me.dtCadastro.EditValue = Nothing
        Me.dtCadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtCadastro.Name = "dtCadastro"
        Me.dtCadastro.Size = New System.Drawing.Size(194, 24)
        '
        'LabelControl1
        '
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl1.Text = ""
        '
        'optDtCadastro
        '
        Me.optDtCadastro.Dock = System.Windows.Forms.DockStyle.Top
        Me.optDtCadastro.Name = "optDtCadastro"
        Me.optDtCadastro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optDtCadastro.Size = New System.Drawing.Size(200, 32)
        '
        'frmCR_AgrupadoVendedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl3)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmCR_AgrupadoVendedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agrupado Vendedor"
        Me.ResumeLayout(False)
    End Sub

End Class
