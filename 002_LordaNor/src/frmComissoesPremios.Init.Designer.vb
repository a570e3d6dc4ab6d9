Partial Class frmComissoesPremios

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colqtde_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPA = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTK = New DevExpress.XtraEditors.LabelControl()
        Me.colmeta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colatingemeta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.metaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New LordaNor.dsVenda()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AgrupadovendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceito = New LordaNor.dsFinanceito()
        Me.agrupado_vendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraVendedores = New DevExpress.XtraEditors.GroupControl()
        Me.optVendedor = New DevExpress.XtraEditors.RadioGroup()
        Me.fraCasa = New DevExpress.XtraEditors.GroupControl()
        Me.optCasa = New DevExpress.XtraEditors.RadioGroup()
        Me.navDetalhe = New DevExpress.XtraNavBar.NavBarItem()
        Me.navConfiguracoes = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblComissao = New DevExpress.XtraEditors.LabelControl()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.dtInicio)
        Me.PanelControl2.Controls.Add(Me.dtFinal)
        Me.PanelControl2.Controls.Add(Me.SimpleButton5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AgrupadovendedorBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colqtde_total, Me.colqtde_vendas, Me.colvalor_total, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colmeta, Me.colatingemeta, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colqtde_total
        '
        Me.colqtde_total.Caption = "Qtde total"
        Me.colqtde_total.FieldName = "qtde_total"
        Me.colqtde_total.Name = "colqtde_total"
        Me.colqtde_total.OptionsColumn.AllowEdit = False
        Me.colqtde_total.Visible = True
        Me.colqtde_total.VisibleIndex = 0
        '
        'colqtde_vendas
        '
        Me.colqtde_vendas.Caption = "Qtde vendas"
        Me.colqtde_vendas.FieldName = "qtde_vendas"
        Me.colqtde_vendas.Name = "colqtde_vendas"
        Me.colqtde_vendas.OptionsColumn.AllowEdit = False
        Me.colqtde_vendas.Visible = True
        Me.colqtde_vendas.VisibleIndex = 1
        '
        'colvalor_total
        '
        Me.colvalor_total.Caption = "Valor total"
        Me.colvalor_total.FieldName = "valor_total"
        Me.colvalor_total.Name = "colvalor_total"
        Me.colvalor_total.OptionsColumn.AllowEdit = False
        Me.colvalor_total.Visible = True
        Me.colvalor_total.VisibleIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Peças"
        Me.GridColumn1.FieldName = "pecas"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pecas", "{0:n2}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Vendas"
        Me.GridColumn2.FieldName = "vendas"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vendas", "{0:n2}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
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
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair, Me.navDetalhe, Me.navConfiguracoes})
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 662)
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navPrincipal
        '
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDetalhe), New DevExpress.XtraNavBar.NavBarItemLink(Me.navConfiguracoes)})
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
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Valorpagar"
        Me.GridColumn3.FieldName = "valorpagar"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorpagar", "{0:n2}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'PanelControl3
        '
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 64)
        '
        'PanelControl4
        '
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(204, 64)
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblPA)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl4.Text = "PA"
        '
        'lblPA
        '
        Me.lblPA.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPA.Name = "lblPA"
        Me.lblPA.Size = New System.Drawing.Size(194, 24)
        Me.lblPA.Text = ""
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblTK)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl1.Text = "TK"
        '
        'lblTK
        '
        Me.lblTK.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTK.Name = "lblTK"
        Me.lblTK.Size = New System.Drawing.Size(194, 24)
        Me.lblTK.Text = ""
        '
        'colmeta
        '
        Me.colmeta.Caption = "Meta"
        Me.colmeta.FieldName = "meta"
        Me.colmeta.Name = "colmeta"
        Me.colmeta.OptionsColumn.AllowEdit = False
        Me.colmeta.Visible = True
        Me.colmeta.VisibleIndex = 6
        '
        'colatingemeta
        '
        Me.colatingemeta.Caption = "Atingemeta"
        Me.colatingemeta.FieldName = "atingemeta"
        Me.colatingemeta.Name = "colatingemeta"
        Me.colatingemeta.OptionsColumn.AllowEdit = False
        Me.colatingemeta.Visible = True
        Me.colatingemeta.VisibleIndex = 7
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
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl3.Text = "Loja"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit2.Properties.DataSource = Me.LojaBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "fantasia"
        Me.LookUpEdit2.Properties.DropDownRows = 15
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Size = New System.Drawing.Size(194, 24)
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Atendimentos"
        Me.GridColumn14.FieldName = "atendimentos"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "atendimentos", "{0:n2}")})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 8
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = ""
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = ""
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = ""
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = ""
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = ""
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = ""
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = ""
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = ""
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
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
        'GridColumn12
        '
        Me.GridColumn12.Caption = ""
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = ""
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = ""
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = ""
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = ""
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = ""
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = ""
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = ""
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = ""
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        '
        'AgrupadovendedorBindingSource
        '
        Me.AgrupadovendedorBindingSource.DataMember = "agrupado_vendedor"
        Me.AgrupadovendedorBindingSource.DataSource = Me.DsFinanceito
        '
        'DsFinanceito
        '
        Me.DsFinanceito.DataSetName = "dsFinanceito"
        Me.DsFinanceito.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'agrupado_vendedorBindingSource
        '
        Me.agrupado_vendedorBindingSource.DataMember = "agrupado_vendedor"
        Me.agrupado_vendedorBindingSource.DataSource = Me.DsFinanceito
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = ""
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = ""
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = ""
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        '
        'fraVendedores
        '
        Me.fraVendedores.Controls.Add(Me.optVendedor)
        Me.fraVendedores.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraVendedores.Name = "fraVendedores"
        Me.fraVendedores.Size = New System.Drawing.Size(204, 56)
        Me.fraVendedores.Text = "Vendedores"
        '
        'optVendedor
        '
        Me.optVendedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.optVendedor.Name = "optVendedor"
        Me.optVendedor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optVendedor.Size = New System.Drawing.Size(200, 32)
        '
        'fraCasa
        '
        Me.fraCasa.Controls.Add(Me.optCasa)
        Me.fraCasa.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCasa.Name = "fraCasa"
        Me.fraCasa.Size = New System.Drawing.Size(204, 56)
        Me.fraCasa.Text = "Casa"
        '
        'optCasa
        '
        Me.optCasa.Dock = System.Windows.Forms.DockStyle.Top
        Me.optCasa.Name = "optCasa"
        Me.optCasa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optCasa.Size = New System.Drawing.Size(200, 32)
        '
        'navDetalhe
        '
        Me.navDetalhe.Caption = "Detalhe"
        Me.navDetalhe.Name = "navDetalhe"
        '
        'navConfiguracoes
        '
        Me.navConfiguracoes.Caption = "Configurações"
        Me.navConfiguracoes.Name = "navConfiguracoes"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblComissao)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl5.Text = "Comissão"
        '
        'lblComissao
        '
        Me.lblComissao.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblComissao.Name = "lblComissao"
        Me.lblComissao.Size = New System.Drawing.Size(194, 24)
        Me.lblComissao.Text = ""
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl2.Text = "Filtros"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl6)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl5)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraCasa)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraVendedores)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl3)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraLayout)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl1)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl4)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl2)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 629)
        '
        'PanelControl17
        '
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(204, 64)
        '
        'PanelControl18
        '
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl4)
        Me.GroupControl6.Controls.Add(Me.LabelControl3)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(204, 76)
        Me.GroupControl6.Text = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl3.Text = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl4.Text = ""
        '
        'frmComissoesPremios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmComissoesPremios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comissões Prêmios"
        Me.ResumeLayout(False)
    End Sub

End Class
