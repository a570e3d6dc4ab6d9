Partial Class frmMP_Produtos
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_Produtos))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ModelocompletoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_genero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_categoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colproduto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_marca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.colcod_grupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.navAdm = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navPrecoPadrao = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluirProduto = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluirCor = New DevExpress.XtraNavBar.NavBarItem()
        Me.navBloqueio = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtrelamento = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navPrecoCanal = New DevExpress.XtraNavBar.NavBarItem()
        Me.navApagarFoto = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navTransferencia = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtualizarEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirGrid = New DevExpress.XtraNavBar.NavBarItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdIncluir = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrecoCanal = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdApagarFoto = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEstoque = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdSalvarLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTransferencia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizarEstoque = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdExcluir = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOcorrencias = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCorrigirCPF = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerCompras = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPrecoPadrao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirProduto = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirCor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBloqueio = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtrelamento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdListagemGeral = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.fraAvancado = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdBuscaTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbMarca = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdBuscaMarca = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtModelo = New DevExpress.XtraEditors.TextEdit()
        Me.cmdBuscaModelo = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelocompletoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ModelocompletoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(208, 127)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(776, 534)
        Me.GridControl1.TabIndex = 19
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ModelocompletoBindingSource
        '
        Me.ModelocompletoBindingSource.DataMember = "modelo_completo"
        Me.ModelocompletoBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca, Me.colcod_genero, Me.colcod_categoria, Me.colproduto, Me.coldescricao, Me.colcod_marca, Me.colcod_grupo, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colmarca
        '
        Me.colmarca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca.AppearanceCell.Options.UseFont = True
        Me.colmarca.AppearanceCell.Options.UseTextOptions = True
        Me.colmarca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca.AppearanceHeader.Options.UseFont = True
        Me.colmarca.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.OptionsColumn.AllowFocus = False
        Me.colmarca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colmarca.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "marca", "{0}")})
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 0
        Me.colmarca.Width = 74
        '
        'colcod_genero
        '
        Me.colcod_genero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_genero.AppearanceCell.Options.UseFont = True
        Me.colcod_genero.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_genero.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_genero.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_genero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_genero.AppearanceHeader.Options.UseFont = True
        Me.colcod_genero.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_genero.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_genero.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_genero.Caption = "Gênero"
        Me.colcod_genero.FieldName = "genero"
        Me.colcod_genero.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_genero.Name = "colcod_genero"
        Me.colcod_genero.OptionsColumn.AllowEdit = False
        Me.colcod_genero.OptionsColumn.AllowFocus = False
        Me.colcod_genero.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_genero.Visible = True
        Me.colcod_genero.VisibleIndex = 1
        Me.colcod_genero.Width = 77
        '
        'colcod_categoria
        '
        Me.colcod_categoria.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_categoria.AppearanceCell.Options.UseFont = True
        Me.colcod_categoria.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_categoria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_categoria.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_categoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_categoria.AppearanceHeader.Options.UseFont = True
        Me.colcod_categoria.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_categoria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_categoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_categoria.Caption = "Categoria"
        Me.colcod_categoria.FieldName = "categoria"
        Me.colcod_categoria.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_categoria.Name = "colcod_categoria"
        Me.colcod_categoria.OptionsColumn.AllowEdit = False
        Me.colcod_categoria.OptionsColumn.AllowFocus = False
        Me.colcod_categoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_categoria.Visible = True
        Me.colcod_categoria.VisibleIndex = 2
        Me.colcod_categoria.Width = 84
        '
        'colproduto
        '
        Me.colproduto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colproduto.AppearanceCell.Options.UseFont = True
        Me.colproduto.AppearanceCell.Options.UseTextOptions = True
        Me.colproduto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colproduto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colproduto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colproduto.AppearanceHeader.Options.UseFont = True
        Me.colproduto.AppearanceHeader.Options.UseTextOptions = True
        Me.colproduto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colproduto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colproduto.Caption = "Descrição Marketplace"
        Me.colproduto.FieldName = "produtomp"
        Me.colproduto.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colproduto.Name = "colproduto"
        Me.colproduto.OptionsColumn.AllowEdit = False
        Me.colproduto.OptionsColumn.AllowFocus = False
        Me.colproduto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colproduto.Visible = True
        Me.colproduto.VisibleIndex = 3
        Me.colproduto.Width = 293
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição LordaNor"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 4
        Me.coldescricao.Width = 313
        '
        'colcod_marca
        '
        Me.colcod_marca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_marca.AppearanceCell.Options.UseFont = True
        Me.colcod_marca.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_marca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_marca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_marca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_marca.AppearanceHeader.Options.UseFont = True
        Me.colcod_marca.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_marca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_marca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_marca.Caption = "Marca LordaNor"
        Me.colcod_marca.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_marca.FieldName = "cod_marca"
        Me.colcod_marca.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_marca.Name = "colcod_marca"
        Me.colcod_marca.OptionsColumn.AllowEdit = False
        Me.colcod_marca.OptionsColumn.AllowFocus = False
        Me.colcod_marca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Marca LordaNor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.MarcaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_grupo
        '
        Me.colcod_grupo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_grupo.AppearanceCell.Options.UseFont = True
        Me.colcod_grupo.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_grupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_grupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_grupo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_grupo.AppearanceHeader.Options.UseFont = True
        Me.colcod_grupo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_grupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_grupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_grupo.Caption = "Grupo"
        Me.colcod_grupo.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcod_grupo.FieldName = "cod_grupo"
        Me.colcod_grupo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_grupo.Name = "colcod_grupo"
        Me.colcod_grupo.OptionsColumn.AllowEdit = False
        Me.colcod_grupo.OptionsColumn.AllowFocus = False
        Me.colcod_grupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.GrupoBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "grupo"
        Me.GrupoBindingSource.DataSource = Me.DsProduto
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "SKU Pai"
        Me.GridColumn1.FieldName = "cod_modelo"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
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
        Me.GridColumn2.Caption = "Bloqueio de Alteração"
        Me.GridColumn2.FieldName = "bloqueioeditar"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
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
        Me.GridColumn3.Caption = "Produto Ativo"
        Me.GridColumn3.FieldName = "modelo_ativo"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        '
        'navAdm
        '
        Me.navAdm.Caption = "Administrativo"
        Me.navAdm.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navPrecoPadrao), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluirProduto), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluirCor), New DevExpress.XtraNavBar.NavBarItemLink(Me.navBloqueio), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtrelamento), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navAdm.Name = "navAdm"
        '
        'navPrecoPadrao
        '
        Me.navPrecoPadrao.Appearance.Options.UseTextOptions = True
        Me.navPrecoPadrao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrecoPadrao.Caption = "Preço Padrão"
        Me.navPrecoPadrao.ImageOptions.SmallImage = My.Resources.Resources._07_29variacao2
        Me.navPrecoPadrao.Name = "navPrecoPadrao"
        '
        'navExcluirProduto
        '
        Me.navExcluirProduto.Appearance.Options.UseTextOptions = True
        Me.navExcluirProduto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluirProduto.Caption = "Excluir Produto"
        Me.navExcluirProduto.ImageOptions.SmallImage = My.Resources.Resources.excluir
        Me.navExcluirProduto.Name = "navExcluirProduto"
        '
        'navExcluirCor
        '
        Me.navExcluirCor.Appearance.Options.UseTextOptions = True
        Me.navExcluirCor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluirCor.Caption = "Excluir Cor"
        Me.navExcluirCor.ImageOptions.SmallImage = My.Resources.Resources._07_29variacao
        Me.navExcluirCor.Name = "navExcluirCor"
        '
        'navBloqueio
        '
        Me.navBloqueio.Appearance.Options.UseTextOptions = True
        Me.navBloqueio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navBloqueio.Caption = "Bloqueio de Alteração"
        Me.navBloqueio.ImageOptions.SmallImage = My.Resources.Resources._02_65
        Me.navBloqueio.Name = "navBloqueio"
        '
        'navAtrelamento
        '
        Me.navAtrelamento.Appearance.Options.UseTextOptions = True
        Me.navAtrelamento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAtrelamento.Caption = "Exibir Atrelamento"
        Me.navAtrelamento.ImageOptions.SmallImage = My.Resources.Resources._25_33
        Me.navAtrelamento.Name = "navAtrelamento"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SmallImage = My.Resources.Resources.sair
        Me.navSair.Name = "navSair"
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navPrecoCanal), New DevExpress.XtraNavBar.NavBarItemLink(Me.navApagarFoto), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navTransferencia), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualizarEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirGrid), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        Me.navPrincipal.TopVisibleLinkIndex = 1
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir Produto"
        Me.navIncluir.ImageOptions.SmallImage = My.Resources.Resources.incluir
        Me.navIncluir.Name = "navIncluir"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Editar Produto"
        Me.navAlterar.ImageOptions.SmallImage = My.Resources.Resources.alterar
        Me.navAlterar.Name = "navAlterar"
        '
        'navPrecoCanal
        '
        Me.navPrecoCanal.Appearance.Options.UseTextOptions = True
        Me.navPrecoCanal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrecoCanal.Caption = "Preço por Canal"
        Me.navPrecoCanal.ImageOptions.SmallImage = My.Resources.Resources._19_31
        Me.navPrecoCanal.Name = "navPrecoCanal"
        '
        'navApagarFoto
        '
        Me.navApagarFoto.Appearance.Options.UseTextOptions = True
        Me.navApagarFoto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navApagarFoto.Caption = "Apagar Foto"
        Me.navApagarFoto.ImageOptions.SmallImage = My.Resources.Resources._10_65
        Me.navApagarFoto.Name = "navApagarFoto"
        '
        'navEstoque
        '
        Me.navEstoque.Appearance.Options.UseTextOptions = True
        Me.navEstoque.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEstoque.Caption = "Consultar Estoque"
        Me.navEstoque.ImageOptions.SmallImage = My.Resources.Resources._03_33
        Me.navEstoque.Name = "navEstoque"
        '
        'navTransferencia
        '
        Me.navTransferencia.Appearance.Options.UseTextOptions = True
        Me.navTransferencia.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navTransferencia.Caption = "Transferência"
        Me.navTransferencia.ImageOptions.SmallImage = My.Resources.Resources._02_65
        Me.navTransferencia.Name = "navTransferencia"
        '
        'navAtualizarEstoque
        '
        Me.navAtualizarEstoque.Appearance.Options.UseTextOptions = True
        Me.navAtualizarEstoque.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAtualizarEstoque.Caption = "Atualizar Estoque e Preços"
        Me.navAtualizarEstoque.ImageOptions.SmallImage = My.Resources.Resources._03_17
        Me.navAtualizarEstoque.Name = "navAtualizarEstoque"
        '
        'navImprimirGrid
        '
        Me.navImprimirGrid.Appearance.Options.UseTextOptions = True
        Me.navImprimirGrid.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirGrid.Caption = "Imprimir Exportar"
        Me.navImprimirGrid.ImageOptions.SmallImage = My.Resources.Resources._01_29
        Me.navImprimirGrid.Name = "navImprimirGrid"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdIncluir, Me.cmdAlterar, Me.cmdPrecoCanal, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdApagarFoto, Me.cmdEstoque, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdFornecedor, Me.cmdAtualizarValorRecebido, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvarLayout1, Me.cmdExcluirLayout1, Me.cmdSair1, Me.cmdTransferencia, Me.cmdAtualizarEstoque, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem13, Me.BarSubItem5, Me.cmdExcluir, Me.cmdCorrigirCPF, Me.cmdVerCompras, Me.cmdOcorrencias, Me.cmdPrecoPadrao, Me.cmdExcluirProduto, Me.cmdExcluirCor, Me.cmdBloqueio, Me.cmdAtrelamento, Me.cmdImprimir, Me.BarSubItem6, Me.BarButtonItem19, Me.BarButtonItem20, Me.cmdSair2, Me.cmdImprimirGrid, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem14, Me.cmdListagemGeral})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 70
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(984, 127)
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
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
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
        Me.cmdIncluir.Caption = "Incluir Produto"
        Me.cmdIncluir.Id = 3
        Me.cmdIncluir.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Tag = "550100010"
        '
        'cmdAlterar
        '
        Me.cmdAlterar.Caption = "Editar Produto"
        Me.cmdAlterar.Id = 4
        Me.cmdAlterar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Tag = "550100020"
        '
        'cmdPrecoCanal
        '
        Me.cmdPrecoCanal.Caption = "Preço por Canal"
        Me.cmdPrecoCanal.Id = 5
        Me.cmdPrecoCanal.ImageOptions.SvgImage = CType(resources.GetObject("cmdPrecoCanal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPrecoCanal.Name = "cmdPrecoCanal"
        Me.cmdPrecoCanal.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdPrecoCanal.Tag = "550100025"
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
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Excluir Cliente"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdApagarFoto
        '
        Me.cmdApagarFoto.Caption = "Apagar Foto"
        Me.cmdApagarFoto.Id = 19
        Me.cmdApagarFoto.ImageOptions.SvgImage = CType(resources.GetObject("cmdApagarFoto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdApagarFoto.Name = "cmdApagarFoto"
        Me.cmdApagarFoto.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdApagarFoto.Tag = "550100040"
        '
        'cmdEstoque
        '
        Me.cmdEstoque.Caption = "Consultar Estoque"
        Me.cmdEstoque.Id = 20
        Me.cmdEstoque.ImageOptions.SvgImage = CType(resources.GetObject("cmdEstoque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEstoque.Name = "cmdEstoque"
        Me.cmdEstoque.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEstoque.Tag = "550100050"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdFornecedor), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAtualizarValorRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCancelarPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdReceber), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdStatusRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAbrirPedido)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvarLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirLayout1)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvarLayout1
        '
        Me.cmdSalvarLayout1.Caption = "Salvar"
        Me.cmdSalvarLayout1.Id = 42
        Me.cmdSalvarLayout1.Name = "cmdSalvarLayout1"
        '
        'cmdExcluirLayout1
        '
        Me.cmdExcluirLayout1.Caption = "Excluir"
        Me.cmdExcluirLayout1.Id = 43
        Me.cmdExcluirLayout1.Name = "cmdExcluirLayout1"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdTransferencia
        '
        Me.cmdTransferencia.Caption = "Transferência"
        Me.cmdTransferencia.Id = 45
        Me.cmdTransferencia.ImageOptions.SvgImage = CType(resources.GetObject("cmdTransferencia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTransferencia.Name = "cmdTransferencia"
        Me.cmdTransferencia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdTransferencia.Tag = "550100060"
        '
        'cmdAtualizarEstoque
        '
        Me.cmdAtualizarEstoque.Caption = "Atualizar Estoque e Preços"
        Me.cmdAtualizarEstoque.Id = 46
        Me.cmdAtualizarEstoque.ImageOptions.SvgImage = CType(resources.GetObject("cmdAtualizarEstoque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAtualizarEstoque.Name = "cmdAtualizarEstoque"
        Me.cmdAtualizarEstoque.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdAtualizarEstoque.Tag = "550100070"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 47
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        'cmdPrecoPadrao
        '
        Me.cmdPrecoPadrao.Caption = "Preço Padrão"
        Me.cmdPrecoPadrao.Id = 55
        Me.cmdPrecoPadrao.ImageOptions.SvgImage = CType(resources.GetObject("cmdPrecoPadrao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdPrecoPadrao.Name = "cmdPrecoPadrao"
        Me.cmdPrecoPadrao.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdPrecoPadrao.Tag = "550100090"
        '
        'cmdExcluirProduto
        '
        Me.cmdExcluirProduto.Caption = "Excluir Produto"
        Me.cmdExcluirProduto.Id = 56
        Me.cmdExcluirProduto.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirProduto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirProduto.Name = "cmdExcluirProduto"
        Me.cmdExcluirProduto.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdExcluirProduto.Tag = "550100100"
        '
        'cmdExcluirCor
        '
        Me.cmdExcluirCor.Caption = "Excluir Cor"
        Me.cmdExcluirCor.Id = 57
        Me.cmdExcluirCor.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirCor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirCor.Name = "cmdExcluirCor"
        Me.cmdExcluirCor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdExcluirCor.Tag = "550100110"
        '
        'cmdBloqueio
        '
        Me.cmdBloqueio.Caption = "Bloqueio de Alteração"
        Me.cmdBloqueio.Id = 58
        Me.cmdBloqueio.ImageOptions.SvgImage = CType(resources.GetObject("cmdBloqueio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBloqueio.Name = "cmdBloqueio"
        Me.cmdBloqueio.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdBloqueio.Tag = "550100120"
        '
        'cmdAtrelamento
        '
        Me.cmdAtrelamento.Caption = "Exibir Atrelamento"
        Me.cmdAtrelamento.Id = 59
        Me.cmdAtrelamento.ImageOptions.SvgImage = CType(resources.GetObject("cmdAtrelamento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAtrelamento.Name = "cmdAtrelamento"
        Me.cmdAtrelamento.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdAtrelamento.Tag = "550100125"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Caption = "Imprimir e Exportar"
        Me.cmdImprimir.Id = 60
        Me.cmdImprimir.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdImprimir.Tag = "550100130"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Layout"
        Me.BarSubItem6.Id = 61
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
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
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Id = 64
        Me.cmdSair2.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair2.Name = "cmdSair2"
        Me.cmdSair2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirGrid
        '
        Me.cmdImprimirGrid.Caption = "Imprimir"
        Me.cmdImprimirGrid.Id = 65
        Me.cmdImprimirGrid.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimirGrid.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimirGrid.Name = "cmdImprimirGrid"
        Me.cmdImprimirGrid.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Ver Preços"
        Me.BarButtonItem1.Id = 66
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Atualizar Estoque"
        Me.BarButtonItem2.Id = 67
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Ativar/Inativar Produto"
        Me.BarButtonItem14.Id = 68
        Me.BarButtonItem14.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.BarButtonItem14.Tag = ""
        '
        'cmdListagemGeral
        '
        Me.cmdListagemGeral.Caption = "Listagem Geral de SKU"
        Me.cmdListagemGeral.Id = 69
        Me.cmdListagemGeral.ImageOptions.SvgImage = CType(resources.GetObject("cmdListagemGeral.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdListagemGeral.Name = "cmdListagemGeral"
        Me.cmdListagemGeral.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.fraAvancado, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Principal"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdIncluir)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAlterar)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdPrecoCanal)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdApagarFoto)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEstoque)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdTransferencia)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdAtualizarEstoque)
        Me.tilPrincipal.ItemLinks.Add(Me.BarButtonItem1)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdImprimirGrid)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'fraAvancado
        '
        Me.fraAvancado.ItemLinks.Add(Me.BarButtonItem2)
        Me.fraAvancado.Name = "fraAvancado"
        Me.fraAvancado.Text = "Avançado"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.cmdSair1)
        Me.ribG3.Name = "ribG3"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Administrativo"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdPrecoPadrao)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdExcluirProduto)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdExcluirCor)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdBloqueio)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdAtrelamento)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdListagemGeral)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdSair2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 127)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 534)
        Me.NavBarControl2.TabIndex = 21
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup4.Appearance.Options.UseFont = True
        Me.NavBarGroup4.Caption = "Filtros"
        Me.NavBarGroup4.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.GroupClientHeight = 583
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 501)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl1)
        Me.PanelControl17.Controls.Add(Me.GroupControl1)
        Me.PanelControl17.Controls.Add(Me.GroupControl3)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 501)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdBuscaTodos)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 130)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl1.TabIndex = 5
        '
        'cmdBuscaTodos
        '
        Me.cmdBuscaTodos.Appearance.Options.UseTextOptions = True
        Me.cmdBuscaTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscaTodos.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdBuscaTodos.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBuscaTodos.ImageOptions.SvgImage = CType(resources.GetObject("cmdBuscaTodos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBuscaTodos.Location = New System.Drawing.Point(2, 2)
        Me.cmdBuscaTodos.Name = "cmdBuscaTodos"
        Me.cmdBuscaTodos.Size = New System.Drawing.Size(82, 60)
        Me.cmdBuscaTodos.TabIndex = 13
        Me.cmdBuscaTodos.Text = "Mostrar Todos"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbMarca)
        Me.GroupControl1.Controls.Add(Me.cmdBuscaMarca)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 66)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 64)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Marca"
        '
        'cmbMarca
        '
        Me.cmbMarca.Location = New System.Drawing.Point(4, 29)
        Me.cmbMarca.Name = "cmbMarca"
        Me.cmbMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarca.Properties.Appearance.Options.UseFont = True
        Me.cmbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarca.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMarca.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Marca", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.cmbMarca.Properties.DataSource = Me.MarcaBindingSource
        Me.cmbMarca.Properties.DisplayMember = "descricao"
        Me.cmbMarca.Properties.DropDownRows = 20
        Me.cmbMarca.Properties.NullText = ""
        Me.cmbMarca.Properties.ValueMember = "codigo"
        Me.cmbMarca.Size = New System.Drawing.Size(152, 26)
        Me.cmbMarca.TabIndex = 5
        '
        'cmdBuscaMarca
        '
        Me.cmdBuscaMarca.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdBuscaMarca.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBuscaMarca.ImageOptions.SvgImage = CType(resources.GetObject("cmdBuscaMarca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBuscaMarca.Location = New System.Drawing.Point(162, 22)
        Me.cmdBuscaMarca.Name = "cmdBuscaMarca"
        Me.cmdBuscaMarca.Size = New System.Drawing.Size(40, 40)
        Me.cmdBuscaMarca.TabIndex = 6
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.txtModelo)
        Me.GroupControl3.Controls.Add(Me.cmdBuscaModelo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 64)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Referência/Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.Location = New System.Drawing.Point(4, 29)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelo.Properties.Appearance.Options.UseFont = True
        Me.txtModelo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtModelo.Properties.MaxLength = 25
        Me.txtModelo.Size = New System.Drawing.Size(152, 26)
        Me.txtModelo.TabIndex = 0
        '
        'cmdBuscaModelo
        '
        Me.cmdBuscaModelo.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdBuscaModelo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBuscaModelo.ImageOptions.SvgImage = CType(resources.GetObject("cmdBuscaModelo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBuscaModelo.Location = New System.Drawing.Point(162, 22)
        Me.cmdBuscaModelo.Name = "cmdBuscaModelo"
        Me.cmdBuscaModelo.Size = New System.Drawing.Size(40, 40)
        Me.cmdBuscaModelo.TabIndex = 3
        '
        'frmMP_Produtos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_Produtos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produtos Marketplace"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelocompletoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
