Partial Class frmCR_Estoque

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optDetalhado = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedio = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedioEfetivo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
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
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.FornecedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFornecedor = New dsFornecedor()
        Me.optFornecedor = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optEstoqueZero = New DevExpress.XtraEditors.RadioGroup()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdEstoque = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrecoVenda = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrecoCusto = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdFotos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSalvarCopia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirLista = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdDataRecebimento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNumerar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvarLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdGradeVendas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAprovarPendente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDeixarPendente = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdEstoqueVendas = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizaRecebimento = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRecebimentos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTransferencia = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizarVendas = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizarAReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteracaoPreco = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraColunasMarinho = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.optAtualizarColunas = New DevExpress.XtraEditors.RadioGroup()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.cmdMarinho = New DevExpress.XtraBars.BarButtonItem()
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.coldescricao1, Me.coldescricao2, Me.coldescricao3, Me.colcor_aux, Me.coltotal_estoque, Me.colprecocusto, Me.colprecovenda, Me.GridColumn1, Me.coldtrecebeult, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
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
        Me.GridColumn1.Caption = "Unb qtdreceber"
        Me.GridColumn1.FieldName = "unb_qtdreceber"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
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
        Me.GridColumn2.Caption = "Total Custo"
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", "{0:n2}")})
        Me.GridColumn2.UnboundExpression = "[total_estoque] * [precocusto]"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 10
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Total Venda"
        Me.GridColumn3.FieldName = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn3", "{0:n2}")})
        Me.GridColumn3.UnboundExpression = "[total_estoque] * [precovenda]"
        Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 11
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Unb valorvenda"
        Me.GridColumn4.FieldName = "unb_valorvenda"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_valorvenda", "{0:n2}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 12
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
        'GridColumn5
        '
        Me.GridColumn5.Caption = ""
        Me.GridColumn5.FieldName = "unb_datareceber"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 13
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Unb valorcusto"
        Me.GridColumn6.FieldName = "unb_valorcusto"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_valorcusto", "{0:n2}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 14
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
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.ValueMember = "codigo"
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
        'GridColumn19
        '
        Me.GridColumn19.Caption = ""
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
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
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl2)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.fraColunasMarinho)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl8)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl2)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl6)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl5)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl7)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl6)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl4)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl1)
        Me.NavBarGroupControlContainer1.Controls.Add(Me.GroupControl3)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 629)
        '
        'PanelControl5
        '
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(204, 64)
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(204, 64)
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(60, 60)
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl2.Controls.Add(Me.optFornecedor)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 82)
        Me.GroupControl2.Text = "Fornecedor"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit2.Properties.DataSource = Me.FornecedorBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "fantasia"
        Me.LookUpEdit2.Properties.DropDownRows = 15
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Size = New System.Drawing.Size(194, 24)
        '
        'DsFornecedor
        '
        Me.DsFornecedor.DataSetName = "dsFornecedor"
        Me.DsFornecedor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optFornecedor
        '
        Me.optFornecedor.Dock = System.Windows.Forms.DockStyle.Top
        Me.optFornecedor.Name = "optFornecedor"
        Me.optFornecedor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optFornecedor.Size = New System.Drawing.Size(200, 32)
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.optEstoqueZero)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl8.Text = "Estoque Zero"
        '
        'optEstoqueZero
        '
        Me.optEstoqueZero.Dock = System.Windows.Forms.DockStyle.Top
        Me.optEstoqueZero.Name = "optEstoqueZero"
        Me.optEstoqueZero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optEstoqueZero.Size = New System.Drawing.Size(200, 32)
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
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEditItem1, Me.BarEditItem2, Me.cmdEstoque, Me.cmdPrecoVenda, Me.cmdPrecoCusto, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdFotos, Me.cmdSalvarCopia, Me.cmdImprimirLista, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem12, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdDataRecebimento, Me.cmdNumerar, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvarLayout2, Me.cmdExcluirLayout2, Me.cmdSair2, Me.cmdGradeVendas, Me.BarButtonItem2, Me.BarSubItem5, Me.cmdAprovarPendente, Me.cmdDeixarPendente, Me.cmdEstoqueVendas, Me.cmdAtualizaRecebimento, Me.BarButtonItem15, Me.cmdRecebimentos, Me.cmdTransferencia, Me.BarButtonItem5, Me.cmdAtualizarVendas, Me.cmdAtualizarAReceber, Me.cmdAlteracaoPreco, Me.cmdMarinho})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = ""
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = ""
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdEstoque
        '
        Me.cmdEstoque.Caption = "Estoque"
        Me.cmdEstoque.Name = "cmdEstoque"
        '
        'cmdPrecoVenda
        '
        Me.cmdPrecoVenda.Caption = "Preço Venda"
        Me.cmdPrecoVenda.Name = "cmdPrecoVenda"
        '
        'cmdPrecoCusto
        '
        Me.cmdPrecoCusto.Caption = "Preço Custo"
        Me.cmdPrecoCusto.Name = "cmdPrecoCusto"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = ""
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdTEF
        '
        Me.cmdTEF.Caption = "TEF"
        Me.cmdTEF.Name = "cmdTEF"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = ""
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = ""
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = ""
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = ""
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = ""
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = ""
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = ""
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Sair"
        Me.cmdSair.Name = "cmdSair"
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda Sem Pedido"
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        '
        'cmdFotos
        '
        Me.cmdFotos.Caption = "Fotos"
        Me.cmdFotos.Name = "cmdFotos"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Copia"
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        '
        'cmdImprimirLista
        '
        Me.cmdImprimirLista.Caption = "Imprimir Lista"
        Me.cmdImprimirLista.Name = "cmdImprimirLista"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Name = "cmdTroco"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = ""
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'cmdCopiaPedidoLoja
        '
        Me.cmdCopiaPedidoLoja.Caption = "Copia Pedido Loja"
        Me.cmdCopiaPedidoLoja.Name = "cmdCopiaPedidoLoja"
        '
        'cmdProcedimento
        '
        Me.cmdProcedimento.Caption = "Procedimento"
        Me.cmdProcedimento.Name = "cmdProcedimento"
        '
        'cmdAvisosLoja
        '
        Me.cmdAvisosLoja.Caption = "Avisos Loja"
        Me.cmdAvisosLoja.Name = "cmdAvisosLoja"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = ""
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        '
        'cmdImprimirPedidoFotos
        '
        Me.cmdImprimirPedidoFotos.Caption = "Imprimir Pedido Fotos"
        Me.cmdImprimirPedidoFotos.Name = "cmdImprimirPedidoFotos"
        '
        'cmdImprimirListagem
        '
        Me.cmdImprimirListagem.Caption = "Imprimir Listagem"
        Me.cmdImprimirListagem.Name = "cmdImprimirListagem"
        '
        'cmdProdutosEtiquetas
        '
        Me.cmdProdutosEtiquetas.Caption = "Produtos Etiquetas"
        Me.cmdProdutosEtiquetas.Name = "cmdProdutosEtiquetas"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = ""
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = ""
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = ""
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'cmdDataRecebimento
        '
        Me.cmdDataRecebimento.Caption = "Data Recebimento"
        Me.cmdDataRecebimento.Name = "cmdDataRecebimento"
        '
        'cmdNumerar
        '
        Me.cmdNumerar.Caption = "Numerar"
        Me.cmdNumerar.Name = "cmdNumerar"
        '
        'cmdCancelarPedido
        '
        Me.cmdCancelarPedido.Caption = "Cancelar Pedido"
        Me.cmdCancelarPedido.Name = "cmdCancelarPedido"
        '
        'cmdExcluirPedido
        '
        Me.cmdExcluirPedido.Caption = "Excluir Pedido"
        Me.cmdExcluirPedido.Name = "cmdExcluirPedido"
        '
        'cmdReceber
        '
        Me.cmdReceber.Caption = "Receber"
        Me.cmdReceber.Name = "cmdReceber"
        '
        'cmdStatusRecebido
        '
        Me.cmdStatusRecebido.Caption = "Status Recebido"
        Me.cmdStatusRecebido.Name = "cmdStatusRecebido"
        '
        'cmdAbrirPedido
        '
        Me.cmdAbrirPedido.Caption = "Abrir Pedido"
        Me.cmdAbrirPedido.Name = "cmdAbrirPedido"
        '
        'navLayout
        '
        Me.navLayout.Caption = "Layout"
        Me.navLayout.Name = "navLayout"
        '
        'cmdSalvarLayout2
        '
        Me.cmdSalvarLayout2.Caption = "Salvar Layout"
        Me.cmdSalvarLayout2.Name = "cmdSalvarLayout2"
        '
        'cmdExcluirLayout2
        '
        Me.cmdExcluirLayout2.Caption = "Excluir Layout"
        Me.cmdExcluirLayout2.Name = "cmdExcluirLayout2"
        '
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Name = "cmdSair2"
        '
        'cmdGradeVendas
        '
        Me.cmdGradeVendas.Caption = "Grade Vendas"
        Me.cmdGradeVendas.Name = "cmdGradeVendas"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = ""
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = ""
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'cmdAprovarPendente
        '
        Me.cmdAprovarPendente.Caption = "Aprovar Pendente"
        Me.cmdAprovarPendente.Name = "cmdAprovarPendente"
        '
        'cmdDeixarPendente
        '
        Me.cmdDeixarPendente.Caption = "Deixar Pendente"
        Me.cmdDeixarPendente.Name = "cmdDeixarPendente"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.ribG1, Me.RibbonPageGroup1, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEstoque)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdPrecoVenda)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdPrecoCusto)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdFotos)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdImprimirLista)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDataRecebimento)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdNumerar)
        Me.tilPrincipal.ItemLinks.Add(Me.navLayout)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdSair2)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdGradeVendas)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEstoqueVendas)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAtualizaRecebimento)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdRecebimentos)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdTransferencia)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAtualizarVendas)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAtualizarAReceber)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAlteracaoPreco)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdMarinho)
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvarLayout2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirLayout2)})
        Me.tilPrincipal.Name = "tilPrincipal"
        Me.tilPrincipal.Text = ""
        '
        'ribG1
        '
        Me.ribG1.Name = "ribG1"
        Me.ribG1.Text = ""
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = ""
        '
        'ribG3
        '
        Me.ribG3.Name = "ribG3"
        Me.ribG3.Text = ""
        '
        'cmdEstoqueVendas
        '
        Me.cmdEstoqueVendas.Caption = "Estoque Vendas"
        Me.cmdEstoqueVendas.Name = "cmdEstoqueVendas"
        '
        'cmdAtualizaRecebimento
        '
        Me.cmdAtualizaRecebimento.Caption = "Atualiza Recebimento"
        Me.cmdAtualizaRecebimento.Name = "cmdAtualizaRecebimento"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = ""
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'cmdRecebimentos
        '
        Me.cmdRecebimentos.Caption = "Recebimentos"
        Me.cmdRecebimentos.Name = "cmdRecebimentos"
        '
        'cmdTransferencia
        '
        Me.cmdTransferencia.Caption = "Transferência"
        Me.cmdTransferencia.Name = "cmdTransferencia"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = ""
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'cmdAtualizarVendas
        '
        Me.cmdAtualizarVendas.Caption = "Atualizar Vendas"
        Me.cmdAtualizarVendas.Name = "cmdAtualizarVendas"
        '
        'cmdAtualizarAReceber
        '
        Me.cmdAtualizarAReceber.Caption = "Atualizar AReceber"
        Me.cmdAtualizarAReceber.Name = "cmdAtualizarAReceber"
        '
        'cmdAlteracaoPreco
        '
        Me.cmdAlteracaoPreco.Caption = "Alteracao Preço"
        Me.cmdAlteracaoPreco.Name = "cmdAlteracaoPreco"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Novo Preço de Venda"
        Me.GridColumn27.DisplayFormat.FormatString = "n2"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "unb_novoprecovenda"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 15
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
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(204, 64)
        '
        'fraColunasMarinho
        '
        Me.fraColunasMarinho.Controls.Add(Me.dtFinal)
        Me.fraColunasMarinho.Controls.Add(Me.LabelControl2)
        Me.fraColunasMarinho.Controls.Add(Me.LabelControl1)
        Me.fraColunasMarinho.Controls.Add(Me.dtInicio)
        Me.fraColunasMarinho.Controls.Add(Me.optAtualizarColunas)
        Me.fraColunasMarinho.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraColunasMarinho.Name = "fraColunasMarinho"
        Me.fraColunasMarinho.Size = New System.Drawing.Size(204, 160)
        Me.fraColunasMarinho.Text = "Colunas Marinho"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton1.Text = ""
        '
        'optAtualizarColunas
        '
        Me.optAtualizarColunas.Dock = System.Windows.Forms.DockStyle.Top
        Me.optAtualizarColunas.Name = "optAtualizarColunas"
        Me.optAtualizarColunas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optAtualizarColunas.Size = New System.Drawing.Size(200, 32)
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
        'LabelControl2
        '
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(194, 24)
        Me.LabelControl2.Text = ""
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(194, 24)
        '
        'cmdMarinho
        '
        Me.cmdMarinho.Caption = "Marinho"
        Me.cmdMarinho.Name = "cmdMarinho"
        '
        'frmCR_Estoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmCR_Estoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estoque"
        Me.ResumeLayout(False)
    End Sub

End Class
