Partial Class frmCR_MelhoresModelos

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DsCR = New dsCR()
        Me.MelhoresmodelosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colmarca_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgenero_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcategoria_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtrecebeult = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_qtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.DsProduto = New dsProduto()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFoto = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.navEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
        Me.DsCadastros = New dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedio = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMediaVenda = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMediaCusto = New DevExpress.XtraEditors.LabelControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.optOrdem = New DevExpress.XtraEditors.RadioGroup()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.navEstoqueVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDataRecebimento = New DevExpress.XtraNavBar.NavBarItem()
        Me.navTransferencia = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.navGradeVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MelhoresmodelosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca_descricao, Me.colmodelo_descricao, Me.colgenero_descricao, Me.colcategoria_descricao, Me.colcor_aux, Me.coldtrecebeult, Me.coltotal_qtde, Me.GridColumn3, Me.GridColumn2, Me.GridColumn1, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colmarca_descricao
        '
        Me.colmarca_descricao.Caption = "Marca descricao"
        Me.colmarca_descricao.FieldName = "marca_descricao"
        Me.colmarca_descricao.Name = "colmarca_descricao"
        Me.colmarca_descricao.OptionsColumn.AllowEdit = False
        Me.colmarca_descricao.Visible = True
        Me.colmarca_descricao.VisibleIndex = 0
        '
        'colmodelo_descricao
        '
        Me.colmodelo_descricao.Caption = "Modelo descricao"
        Me.colmodelo_descricao.FieldName = "modelo_descricao"
        Me.colmodelo_descricao.Name = "colmodelo_descricao"
        Me.colmodelo_descricao.OptionsColumn.AllowEdit = False
        Me.colmodelo_descricao.Visible = True
        Me.colmodelo_descricao.VisibleIndex = 1
        '
        'colgenero_descricao
        '
        Me.colgenero_descricao.Caption = "Gênero descricao"
        Me.colgenero_descricao.FieldName = "genero_descricao"
        Me.colgenero_descricao.Name = "colgenero_descricao"
        Me.colgenero_descricao.OptionsColumn.AllowEdit = False
        Me.colgenero_descricao.Visible = True
        Me.colgenero_descricao.VisibleIndex = 2
        '
        'colcategoria_descricao
        '
        Me.colcategoria_descricao.Caption = "Categoria descricao"
        Me.colcategoria_descricao.FieldName = "categoria_descricao"
        Me.colcategoria_descricao.Name = "colcategoria_descricao"
        Me.colcategoria_descricao.OptionsColumn.AllowEdit = False
        Me.colcategoria_descricao.Visible = True
        Me.colcategoria_descricao.VisibleIndex = 3
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor aux"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 4
        '
        'coldtrecebeult
        '
        Me.coldtrecebeult.Caption = "Dtrecebeult"
        Me.coldtrecebeult.FieldName = "dtrecebeult"
        Me.coldtrecebeult.Name = "coldtrecebeult"
        Me.coldtrecebeult.OptionsColumn.AllowEdit = False
        Me.coldtrecebeult.Visible = True
        Me.coldtrecebeult.VisibleIndex = 5
        '
        'coltotal_qtde
        '
        Me.coltotal_qtde.Caption = "Total qtde"
        Me.coltotal_qtde.FieldName = "total_qtde"
        Me.coltotal_qtde.Name = "coltotal_qtde"
        Me.coltotal_qtde.OptionsColumn.AllowEdit = False
        Me.coltotal_qtde.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_qtde", "{0:n2}")})
        Me.coltotal_qtde.Visible = True
        Me.coltotal_qtde.VisibleIndex = 6
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Total custo"
        Me.GridColumn3.FieldName = "total_custo"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_custo", "{0:n2}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Total venda"
        Me.GridColumn2.FieldName = "total_venda"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_venda", "{0:n2}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = ""
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(200, 24)
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl3.Controls.Add(Me.RadioGroup1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl3.Text = "Marca"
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
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dtInicio)
        Me.GroupControl1.Controls.Add(Me.dtFinal)
        Me.GroupControl1.Controls.Add(Me.SpinEdit1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 102)
        Me.GroupControl1.Text = "Período"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Size = New System.Drawing.Size(194, 24)
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = ""
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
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
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navImprimir, Me.navSair, Me.navFoto, Me.navEstoque, Me.navEstoqueVendas, Me.navDataRecebimento, Me.navTransferencia, Me.navGradeVendas})
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 662)
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navPrincipal
        '
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFoto), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoqueVendas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDataRecebimento), New DevExpress.XtraNavBar.NavBarItemLink(Me.navTransferencia), New DevExpress.XtraNavBar.NavBarItemLink(Me.navGradeVendas)})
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
        'navFoto
        '
        Me.navFoto.Caption = "Foto"
        Me.navFoto.Name = "navFoto"
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.RadioGroup2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl4.Text = ""
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.RadioGroup2.Size = New System.Drawing.Size(200, 32)
        '
        'navEstoque
        '
        Me.navEstoque.Caption = "Estoque"
        Me.navEstoque.Name = "navEstoque"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl5.Controls.Add(Me.RadioGroup3)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl5.Text = "Loja"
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
        'RadioGroup3
        '
        Me.RadioGroup3.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup3.Name = "RadioGroup3"
        Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.RadioGroup3.Size = New System.Drawing.Size(200, 32)
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.lblMarkupMedio)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl6.Text = "Markup Médio"
        '
        'lblMarkupMedio
        '
        Me.lblMarkupMedio.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMarkupMedio.Name = "lblMarkupMedio"
        Me.lblMarkupMedio.Size = New System.Drawing.Size(194, 24)
        Me.lblMarkupMedio.Text = ""
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.lblMediaVenda)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl8.Text = "Media Venda"
        '
        'lblMediaVenda
        '
        Me.lblMediaVenda.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMediaVenda.Name = "lblMediaVenda"
        Me.lblMediaVenda.Size = New System.Drawing.Size(194, 24)
        Me.lblMediaVenda.Text = ""
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.lblMediaCusto)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl9.Text = "Media Custo"
        '
        'lblMediaCusto
        '
        Me.lblMediaCusto.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMediaCusto.Name = "lblMediaCusto"
        Me.lblMediaCusto.Size = New System.Drawing.Size(194, 24)
        Me.lblMediaCusto.Text = ""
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
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.optOrdem)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl7.Text = "Ordem"
        '
        'optOrdem
        '
        Me.optOrdem.Dock = System.Windows.Forms.DockStyle.Top
        Me.optOrdem.Name = "optOrdem"
        Me.optOrdem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optOrdem.Size = New System.Drawing.Size(200, 32)
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = ""
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        '
        'navEstoqueVendas
        '
        Me.navEstoqueVendas.Caption = "Estoque Vendas"
        Me.navEstoqueVendas.Name = "navEstoqueVendas"
        '
        'navDataRecebimento
        '
        Me.navDataRecebimento.Caption = "Data Recebimento"
        Me.navDataRecebimento.Name = "navDataRecebimento"
        '
        'navTransferencia
        '
        Me.navTransferencia.Caption = "Transferência"
        Me.navTransferencia.Name = "navTransferencia"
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
        'GridColumn14
        '
        Me.GridColumn14.Caption = ""
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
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
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl47)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl7)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraLayout)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl9)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl8)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl6)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl5)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl4)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl1)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl3)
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
        'GroupControl47
        '
        Me.GroupControl47.Controls.Add(Me.LabelControl10)
        Me.GroupControl47.Controls.Add(Me.LabelControl9)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(204, 76)
        Me.GroupControl47.Text = ""
        '
        'LabelControl9
        '
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl9.Text = ""
        '
        'LabelControl10
        '
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl10.Text = ""
        '
        'navGradeVendas
        '
        Me.navGradeVendas.Caption = "Grade Vendas"
        Me.navGradeVendas.Name = "navGradeVendas"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = ""
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'frmCR_MelhoresModelos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmCR_MelhoresModelos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Melhores Modelos"
        Me.ResumeLayout(False)
    End Sub

End Class
