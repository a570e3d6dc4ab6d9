<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBancaProdutos
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBancaProdutos))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BancaprodutosexibirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBancas = New LordaNor.dsBancas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecopadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldesconto_v = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navUltimoRecebimento = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BancaprodutosexibirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BancaprodutosexibirBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(859, 661)
        Me.GridControl1.TabIndex = 12
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BancaprodutosexibirBindingSource
        '
        Me.BancaprodutosexibirBindingSource.DataMember = "banca_produtos_exibir"
        Me.BancaprodutosexibirBindingSource.DataSource = Me.DsBancas
        '
        'DsBancas
        '
        Me.DsBancas.DataSetName = "dsBancas"
        Me.DsBancas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigo, Me.GridColumn3, Me.colmodelo, Me.colcor, Me.coltamanho, Me.colprecopadrao, Me.coldesconto_v, Me.colprecoliquido, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precoliquido", Me.colprecoliquido, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precobruto", Me.colprecopadrao, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "desconto", Me.coldesconto_v, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'colcodigo
        '
        Me.colcodigo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceCell.Options.UseFont = True
        Me.colcodigo.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigo.AppearanceHeader.Options.UseFont = True
        Me.colcodigo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigo.Caption = "Código"
        Me.colcodigo.FieldName = "codbarras"
        Me.colcodigo.Name = "colcodigo"
        Me.colcodigo.OptionsColumn.AllowEdit = False
        Me.colcodigo.OptionsColumn.AllowFocus = False
        Me.colcodigo.OptionsFilter.AllowFilter = False
        Me.colcodigo.Width = 97
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Marca"
        Me.GridColumn3.FieldName = "marca_descricao"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 101
        '
        'colmodelo
        '
        Me.colmodelo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceCell.Options.UseFont = True
        Me.colmodelo.AppearanceCell.Options.UseTextOptions = True
        Me.colmodelo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo.AppearanceHeader.Options.UseFont = True
        Me.colmodelo.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo.Caption = "Referência/Modelo"
        Me.colmodelo.FieldName = "modelo_descricao"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.OptionsColumn.AllowEdit = False
        Me.colmodelo.OptionsColumn.AllowFocus = False
        Me.colmodelo.OptionsFilter.AllowFilter = False
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 1
        Me.colmodelo.Width = 178
        '
        'colcor
        '
        Me.colcor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor.AppearanceCell.Options.UseFont = True
        Me.colcor.AppearanceCell.Options.UseTextOptions = True
        Me.colcor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor.AppearanceHeader.Options.UseFont = True
        Me.colcor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor.Caption = "Cor"
        Me.colcor.FieldName = "cor_aux"
        Me.colcor.Name = "colcor"
        Me.colcor.OptionsColumn.AllowEdit = False
        Me.colcor.OptionsColumn.AllowFocus = False
        Me.colcor.OptionsFilter.AllowFilter = False
        Me.colcor.Visible = True
        Me.colcor.VisibleIndex = 2
        Me.colcor.Width = 110
        '
        'coltamanho
        '
        Me.coltamanho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltamanho.AppearanceCell.Options.UseFont = True
        Me.coltamanho.AppearanceCell.Options.UseTextOptions = True
        Me.coltamanho.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltamanho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltamanho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltamanho.AppearanceHeader.Options.UseFont = True
        Me.coltamanho.AppearanceHeader.Options.UseTextOptions = True
        Me.coltamanho.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltamanho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltamanho.Caption = "Tamanho"
        Me.coltamanho.FieldName = "tamanho_descricao"
        Me.coltamanho.Name = "coltamanho"
        Me.coltamanho.OptionsColumn.AllowEdit = False
        Me.coltamanho.OptionsColumn.AllowFocus = False
        Me.coltamanho.OptionsFilter.AllowFilter = False
        Me.coltamanho.Visible = True
        Me.coltamanho.VisibleIndex = 3
        Me.coltamanho.Width = 71
        '
        'colprecopadrao
        '
        Me.colprecopadrao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceCell.Options.UseFont = True
        Me.colprecopadrao.AppearanceCell.Options.UseTextOptions = True
        Me.colprecopadrao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecopadrao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceHeader.Options.UseFont = True
        Me.colprecopadrao.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecopadrao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecopadrao.Caption = "Preço"
        Me.colprecopadrao.DisplayFormat.FormatString = "n2"
        Me.colprecopadrao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecopadrao.FieldName = "precobruto"
        Me.colprecopadrao.Name = "colprecopadrao"
        Me.colprecopadrao.OptionsColumn.AllowEdit = False
        Me.colprecopadrao.OptionsColumn.AllowFocus = False
        Me.colprecopadrao.OptionsFilter.AllowFilter = False
        Me.colprecopadrao.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precobruto", "{0:n2}")})
        Me.colprecopadrao.Visible = True
        Me.colprecopadrao.VisibleIndex = 4
        Me.colprecopadrao.Width = 76
        '
        'coldesconto_v
        '
        Me.coldesconto_v.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceCell.Options.UseFont = True
        Me.coldesconto_v.AppearanceCell.Options.UseTextOptions = True
        Me.coldesconto_v.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto_v.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceHeader.Options.UseFont = True
        Me.coldesconto_v.AppearanceHeader.Options.UseTextOptions = True
        Me.coldesconto_v.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto_v.Caption = "Desconto R$"
        Me.coldesconto_v.DisplayFormat.FormatString = "n2"
        Me.coldesconto_v.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto_v.FieldName = "coldesconto_v"
        Me.coldesconto_v.Name = "coldesconto_v"
        Me.coldesconto_v.OptionsColumn.AllowEdit = False
        Me.coldesconto_v.OptionsColumn.AllowFocus = False
        Me.coldesconto_v.OptionsFilter.AllowFilter = False
        Me.coldesconto_v.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "coldesconto_v", "{0:n2}")})
        Me.coldesconto_v.UnboundExpression = "[precobruto] - [precoliquido]"
        Me.coldesconto_v.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.coldesconto_v.Visible = True
        Me.coldesconto_v.VisibleIndex = 5
        Me.coldesconto_v.Width = 77
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Preço Venda"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsFilter.AllowFilter = False
        Me.colprecoliquido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "precoliquido", "{0:n2}")})
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 6
        Me.colprecoliquido.Width = 82
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Preço Custo"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "precocusto"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        Me.GridColumn1.Width = 76
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Markup"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.UnboundExpression = "Iif([precocusto] == 0, 0 , [precoliquido] / [precocusto])"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        Me.GridColumn2.Width = 70
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Estoque Loja"
        Me.GridColumn4.DisplayFormat.FormatString = "n0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "qtdestoque"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 9
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl3.TabIndex = 13
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navEstoque, Me.navUltimoRecebimento})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 583)
        Me.NavBarControl1.TabIndex = 7
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navUltimoRecebimento), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navEstoque
        '
        Me.navEstoque.Appearance.Options.UseTextOptions = True
        Me.navEstoque.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEstoque.Caption = "Consultar Estoque"
        Me.navEstoque.ImageOptions.SvgImage = CType(resources.GetObject("navEstoque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEstoque.Name = "navEstoque"
        '
        'navUltimoRecebimento
        '
        Me.navUltimoRecebimento.Appearance.Options.UseTextOptions = True
        Me.navUltimoRecebimento.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navUltimoRecebimento.Caption = "Último Recebimento Loja"
        Me.navUltimoRecebimento.ImageOptions.SvgImage = CType(resources.GetObject("navUltimoRecebimento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navUltimoRecebimento.Name = "navUltimoRecebimento"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir e Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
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
        Me.fraLayout.TabIndex = 2
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 4
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 3
        '
        'frmBancaProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmBancaProdutos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produtos da Promoção"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BancaprodutosexibirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecopadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto_v As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BancaprodutosexibirBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsBancas As dsBancas
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navUltimoRecebimento As DevExpress.XtraNavBar.NavBarItem
End Class
