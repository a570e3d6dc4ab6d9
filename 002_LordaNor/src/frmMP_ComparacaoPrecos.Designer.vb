<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_ComparacaoPrecos
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_ComparacaoPrecos))
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPedidosdeCompra = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navExportar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ComparacaoprecosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarca_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgrupo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgenero_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcategoria_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcormp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpreco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoesp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcomparacao = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComparacaoprecosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl3.TabIndex = 2
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPedidosdeCompra
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPedidosdeCompra})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navExportar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 583)
        Me.NavBarControl1.TabIndex = 4
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPedidosdeCompra
        '
        Me.navPedidosdeCompra.Appearance.Options.UseTextOptions = True
        Me.navPedidosdeCompra.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPedidosdeCompra.Caption = "Home"
        Me.navPedidosdeCompra.Expanded = True
        Me.navPedidosdeCompra.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navExportar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPedidosdeCompra.Name = "navPedidosdeCompra"
        '
        'navExportar
        '
        Me.navExportar.Appearance.Options.UseTextOptions = True
        Me.navExportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExportar.Caption = "Imprimir Exportar"
        Me.navExportar.ImageOptions.SvgImage = CType(resources.GetObject("navExportar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExportar.Name = "navExportar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraLayout
        '
        Me.fraLayout.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLayout.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLayout.AppearanceCaption.Options.UseFont = True
        Me.fraLayout.AppearanceCaption.Options.UseForeColor = True
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLayout.Location = New System.Drawing.Point(2, 585)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 32
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ComparacaoprecosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(125, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(859, 661)
        Me.GridControl2.TabIndex = 22
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ComparacaoprecosBindingSource
        '
        Me.ComparacaoprecosBindingSource.DataMember = "comparacao_precos"
        Me.ComparacaoprecosBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca_descricao, Me.colgrupo_descricao, Me.colgenero_descricao, Me.colcategoria_descricao, Me.colmodelo_descricao, Me.colcormp, Me.colqtd_estoque, Me.colprecovenda, Me.colpreco, Me.colprecoesp, Me.colcomparacao})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.EnableMasterViewMode = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'colmarca_descricao
        '
        Me.colmarca_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca_descricao.AppearanceCell.Options.UseFont = True
        Me.colmarca_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colmarca_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca_descricao.AppearanceHeader.Options.UseFont = True
        Me.colmarca_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarca_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca_descricao.Caption = "Marca"
        Me.colmarca_descricao.FieldName = "marca_descricao"
        Me.colmarca_descricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmarca_descricao.Name = "colmarca_descricao"
        Me.colmarca_descricao.OptionsColumn.AllowEdit = False
        Me.colmarca_descricao.OptionsColumn.AllowFocus = False
        Me.colmarca_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colmarca_descricao.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "marca_descricao", "{0}")})
        Me.colmarca_descricao.Visible = True
        Me.colmarca_descricao.VisibleIndex = 0
        Me.colmarca_descricao.Width = 76
        '
        'colgrupo_descricao
        '
        Me.colgrupo_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgrupo_descricao.AppearanceCell.Options.UseFont = True
        Me.colgrupo_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colgrupo_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgrupo_descricao.AppearanceHeader.Options.UseFont = True
        Me.colgrupo_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colgrupo_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo_descricao.Caption = "Grupo"
        Me.colgrupo_descricao.FieldName = "grupo_descricao"
        Me.colgrupo_descricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colgrupo_descricao.Name = "colgrupo_descricao"
        Me.colgrupo_descricao.OptionsColumn.AllowEdit = False
        Me.colgrupo_descricao.OptionsColumn.AllowFocus = False
        Me.colgrupo_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colgrupo_descricao.Visible = True
        Me.colgrupo_descricao.VisibleIndex = 1
        Me.colgrupo_descricao.Width = 76
        '
        'colgenero_descricao
        '
        Me.colgenero_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgenero_descricao.AppearanceCell.Options.UseFont = True
        Me.colgenero_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colgenero_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgenero_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgenero_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgenero_descricao.AppearanceHeader.Options.UseFont = True
        Me.colgenero_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colgenero_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgenero_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgenero_descricao.Caption = "Gênero"
        Me.colgenero_descricao.FieldName = "genero_descricao"
        Me.colgenero_descricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colgenero_descricao.Name = "colgenero_descricao"
        Me.colgenero_descricao.OptionsColumn.AllowEdit = False
        Me.colgenero_descricao.OptionsColumn.AllowFocus = False
        Me.colgenero_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colgenero_descricao.Visible = True
        Me.colgenero_descricao.VisibleIndex = 2
        Me.colgenero_descricao.Width = 76
        '
        'colcategoria_descricao
        '
        Me.colcategoria_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcategoria_descricao.AppearanceCell.Options.UseFont = True
        Me.colcategoria_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colcategoria_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcategoria_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcategoria_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcategoria_descricao.AppearanceHeader.Options.UseFont = True
        Me.colcategoria_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colcategoria_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcategoria_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcategoria_descricao.Caption = "Categoria"
        Me.colcategoria_descricao.FieldName = "categoria_descricao"
        Me.colcategoria_descricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcategoria_descricao.Name = "colcategoria_descricao"
        Me.colcategoria_descricao.OptionsColumn.AllowEdit = False
        Me.colcategoria_descricao.OptionsColumn.AllowFocus = False
        Me.colcategoria_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcategoria_descricao.Visible = True
        Me.colcategoria_descricao.VisibleIndex = 3
        Me.colcategoria_descricao.Width = 76
        '
        'colmodelo_descricao
        '
        Me.colmodelo_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceCell.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colmodelo_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceHeader.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo_descricao.Caption = "Referência/Modelo"
        Me.colmodelo_descricao.FieldName = "modelo_descricao"
        Me.colmodelo_descricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmodelo_descricao.Name = "colmodelo_descricao"
        Me.colmodelo_descricao.OptionsColumn.AllowEdit = False
        Me.colmodelo_descricao.OptionsColumn.AllowFocus = False
        Me.colmodelo_descricao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colmodelo_descricao.Visible = True
        Me.colmodelo_descricao.VisibleIndex = 4
        Me.colmodelo_descricao.Width = 155
        '
        'colcormp
        '
        Me.colcormp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcormp.AppearanceCell.Options.UseFont = True
        Me.colcormp.AppearanceCell.Options.UseTextOptions = True
        Me.colcormp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcormp.AppearanceHeader.Options.UseFont = True
        Me.colcormp.AppearanceHeader.Options.UseTextOptions = True
        Me.colcormp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.Caption = "Cor"
        Me.colcormp.FieldName = "cormp"
        Me.colcormp.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcormp.Name = "colcormp"
        Me.colcormp.OptionsColumn.AllowEdit = False
        Me.colcormp.OptionsColumn.AllowFocus = False
        Me.colcormp.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcormp.Visible = True
        Me.colcormp.VisibleIndex = 5
        Me.colcormp.Width = 61
        '
        'colqtd_estoque
        '
        Me.colqtd_estoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_estoque.AppearanceCell.Options.UseFont = True
        Me.colqtd_estoque.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_estoque.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_estoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_estoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_estoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_estoque.AppearanceHeader.Options.UseFont = True
        Me.colqtd_estoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_estoque.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_estoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_estoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_estoque.Caption = "Estoque"
        Me.colqtd_estoque.DisplayFormat.FormatString = "n0"
        Me.colqtd_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_estoque.FieldName = "qtd_estoque"
        Me.colqtd_estoque.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colqtd_estoque.Name = "colqtd_estoque"
        Me.colqtd_estoque.OptionsColumn.AllowEdit = False
        Me.colqtd_estoque.OptionsColumn.AllowFocus = False
        Me.colqtd_estoque.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colqtd_estoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_estoque", "{0:n0}")})
        Me.colqtd_estoque.Visible = True
        Me.colqtd_estoque.VisibleIndex = 6
        Me.colqtd_estoque.Width = 61
        '
        'colprecovenda
        '
        Me.colprecovenda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecovenda.AppearanceCell.Options.UseFont = True
        Me.colprecovenda.AppearanceCell.Options.UseTextOptions = True
        Me.colprecovenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecovenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecovenda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecovenda.AppearanceHeader.Options.UseFont = True
        Me.colprecovenda.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecovenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecovenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecovenda.Caption = "Preço LordaNor"
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.OptionsColumn.AllowFocus = False
        Me.colprecovenda.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 7
        Me.colprecovenda.Width = 61
        '
        'colpreco
        '
        Me.colpreco.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpreco.AppearanceCell.Options.UseFont = True
        Me.colpreco.AppearanceCell.Options.UseTextOptions = True
        Me.colpreco.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpreco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpreco.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpreco.AppearanceHeader.Options.UseFont = True
        Me.colpreco.AppearanceHeader.Options.UseTextOptions = True
        Me.colpreco.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpreco.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpreco.Caption = "Preço Marketplace"
        Me.colpreco.DisplayFormat.FormatString = "n2"
        Me.colpreco.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpreco.FieldName = "preco"
        Me.colpreco.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colpreco.Name = "colpreco"
        Me.colpreco.OptionsColumn.AllowEdit = False
        Me.colpreco.OptionsColumn.AllowFocus = False
        Me.colpreco.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colpreco.Visible = True
        Me.colpreco.VisibleIndex = 8
        Me.colpreco.Width = 61
        '
        'colprecoesp
        '
        Me.colprecoesp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoesp.AppearanceCell.Options.UseFont = True
        Me.colprecoesp.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoesp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoesp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoesp.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoesp.AppearanceHeader.Options.UseFont = True
        Me.colprecoesp.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoesp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoesp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoesp.Caption = "Preço Especial"
        Me.colprecoesp.DisplayFormat.FormatString = "n2"
        Me.colprecoesp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoesp.FieldName = "precoesp"
        Me.colprecoesp.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colprecoesp.Name = "colprecoesp"
        Me.colprecoesp.OptionsColumn.AllowEdit = False
        Me.colprecoesp.OptionsColumn.AllowFocus = False
        Me.colprecoesp.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colprecoesp.Visible = True
        Me.colprecoesp.VisibleIndex = 9
        Me.colprecoesp.Width = 61
        '
        'colcomparacao
        '
        Me.colcomparacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomparacao.AppearanceCell.Options.UseFont = True
        Me.colcomparacao.AppearanceCell.Options.UseTextOptions = True
        Me.colcomparacao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomparacao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomparacao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomparacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcomparacao.AppearanceHeader.Options.UseFont = True
        Me.colcomparacao.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomparacao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomparacao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomparacao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomparacao.Caption = "Comparação"
        Me.colcomparacao.FieldName = "comparacao"
        Me.colcomparacao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcomparacao.Name = "colcomparacao"
        Me.colcomparacao.OptionsColumn.AllowEdit = False
        Me.colcomparacao.OptionsColumn.AllowFocus = False
        Me.colcomparacao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcomparacao.Visible = True
        Me.colcomparacao.VisibleIndex = 10
        Me.colcomparacao.Width = 77
        '
        'frmMP_ComparacaoPrecos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_ComparacaoPrecos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comparação de Preços"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparacaoprecosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPedidosdeCompra As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navExportar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ComparacaoprecosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMarketplace As LordaNor.dsMarketplace
    Friend WithEvents colqtd_estoque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcormp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgrupo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgenero_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpreco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoesp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomparacao As DevExpress.XtraGrid.Columns.GridColumn
End Class
