Partial Class frmPR_ModelosEstoque

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DsCR = New LordaNor.dsCR()
        Me.EstoquepormarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecocusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtrecebeult = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.DsProduto = New LordaNor.dsProduto()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.optMarca = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optDetalhado = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedio = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedioEfetivo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EstoquegeralnovoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SubcategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ColecaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EstoquegeralnovoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.coldescricao1, Me.coldescricao2, Me.coldescricao3, Me.colcor_aux, Me.coltotal_estoque, Me.colprecocusto, Me.colprecovenda, Me.GridColumn1, Me.coldtrecebeult, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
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
        Me.GroupControl3.Controls.Add(Me.optMarca)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl3.Text = "Marca"
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EstoquepormarcaBindingSource
        '
        Me.EstoquepormarcaBindingSource.DataMember = "estoque_por_marca"
        Me.EstoquepormarcaBindingSource.DataSource = Me.DsCR
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Marca"
        Me.coldescricao.FieldName = "marca_descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'coldescricao1
        '
        Me.coldescricao1.Caption = "Modelo"
        Me.coldescricao1.FieldName = "modelo_descricao"
        Me.coldescricao1.Name = "coldescricao1"
        Me.coldescricao1.OptionsColumn.AllowEdit = False
        Me.coldescricao1.Visible = True
        Me.coldescricao1.VisibleIndex = 1
        '
        'coldescricao2
        '
        Me.coldescricao2.Caption = "Grupo"
        Me.coldescricao2.FieldName = "grupo_descricao"
        Me.coldescricao2.Name = "coldescricao2"
        Me.coldescricao2.OptionsColumn.AllowEdit = False
        Me.coldescricao2.Visible = True
        Me.coldescricao2.VisibleIndex = 2
        '
        'coldescricao3
        '
        Me.coldescricao3.Caption = "Categoria"
        Me.coldescricao3.FieldName = "categoria_descricao"
        Me.coldescricao3.Name = "coldescricao3"
        Me.coldescricao3.OptionsColumn.AllowEdit = False
        Me.coldescricao3.Visible = True
        Me.coldescricao3.VisibleIndex = 3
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
        'coltotal_estoque
        '
        Me.coltotal_estoque.Caption = "Total estoque"
        Me.coltotal_estoque.FieldName = "total_estoque"
        Me.coltotal_estoque.Name = "coltotal_estoque"
        Me.coltotal_estoque.OptionsColumn.AllowEdit = False
        Me.coltotal_estoque.Visible = True
        Me.coltotal_estoque.VisibleIndex = 5
        '
        'colprecocusto
        '
        Me.colprecocusto.Caption = "Precocusto"
        Me.colprecocusto.FieldName = "precocusto"
        Me.colprecocusto.Name = "colprecocusto"
        Me.colprecocusto.OptionsColumn.AllowEdit = False
        Me.colprecocusto.Visible = True
        Me.colprecocusto.VisibleIndex = 6
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Precovenda"
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 7
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Unb valorcusto"
        Me.GridColumn1.FieldName = "unb_valorcusto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_valorcusto", "{0:n2}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        '
        'coldtrecebeult
        '
        Me.coldtrecebeult.Caption = "Dtrecebeult"
        Me.coldtrecebeult.FieldName = "dtrecebeult"
        Me.coldtrecebeult.Name = "coldtrecebeult"
        Me.coldtrecebeult.OptionsColumn.AllowEdit = False
        Me.coldtrecebeult.Visible = True
        Me.coldtrecebeult.VisibleIndex = 9
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Custo Estoque"
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", "{0:n2}")})
        Me.GridColumn2.UnboundExpression = "[total_estoque] * [precocusto]"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 11
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Venda Estoque"
        Me.GridColumn3.FieldName = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn3", "{0:n2}")})
        Me.GridColumn3.UnboundExpression = "[total_estoque] * [precovenda]"
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 12
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Unb valorvenda"
        Me.GridColumn4.FieldName = "unb_valorvenda"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_valorvenda", "{0:n2}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 10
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
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optMarca
        '
        Me.optMarca.Dock = System.Windows.Forms.DockStyle.Top
        Me.optMarca.Name = "optMarca"
        Me.optMarca.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optMarca.Size = New System.Drawing.Size(200, 32)
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navEstoque, Me.navSair, Me.navSelecionar})
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 662)
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navPrincipal
        '
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar)})
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navEstoque
        '
        Me.navEstoque.Caption = "Estoque"
        Me.navEstoque.Name = "navEstoque"
        '
        'navSair
        '
        Me.navSair.Caption = "Sair"
        Me.navSair.Name = "navSair"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbLoja)
        Me.GroupControl1.Controls.Add(Me.optLoja)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl1.Text = "Loja"
        '
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.dtInicio)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.dtFinal)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 154)
        Me.GroupControl2.Text = "Período"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(194, 24)
        '
        'LabelControl2
        '
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl2.Text = ""
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(194, 24)
        '
        'LabelControl1
        '
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl1.Text = ""
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(200, 24)
        Me.SimpleButton1.Text = ""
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
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.optDetalhado)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl4.Text = "Detalhado"
        '
        'optDetalhado
        '
        Me.optDetalhado.Dock = System.Windows.Forms.DockStyle.Top
        Me.optDetalhado.Name = "optDetalhado"
        Me.optDetalhado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optDetalhado.Size = New System.Drawing.Size(200, 32)
        '
        'PanelControl3
        '
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 64)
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
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.lblMarkupMedioEfetivo)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(204, 50)
        Me.GroupControl7.Text = "Markup Médio Efetivo"
        '
        'lblMarkupMedioEfetivo
        '
        Me.lblMarkupMedioEfetivo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMarkupMedioEfetivo.Name = "lblMarkupMedioEfetivo"
        Me.lblMarkupMedioEfetivo.Size = New System.Drawing.Size(194, 24)
        Me.lblMarkupMedioEfetivo.Text = ""
        '
        'GroupControl5
        '
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 40)
        Me.GroupControl5.Text = ""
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
        'cmbLoja
        '
        Me.cmbLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Size = New System.Drawing.Size(194, 24)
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
        'navSelecionar
        '
        Me.navSelecionar.Caption = "Selecionar"
        Me.navSelecionar.Name = "navSelecionar"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl2.Text = "Filtros"
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "Filtros"
        Me.NavBarGroup4.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup4.GroupClientHeight = 583
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraLayout)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl5)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl7)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl6)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl4)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl2)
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
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(204, 64)
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        '
        'frmPR_ModelosEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmPR_ModelosEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modelos Estoque"
        Me.ResumeLayout(False)
    End Sub

End Class
