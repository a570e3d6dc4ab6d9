<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCR_EstoqueVendasCascata2
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_EstoqueVendasCascata2))
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdestoque1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdvendas1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoestoque1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorvendas1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustovendas1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PaigrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultas = New LordaNor.dsConsultas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.colqtdestoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdvendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoestoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorvendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustovendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.GeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblTopo = New DevExpress.XtraEditors.LabelControl()
        Me.cmdClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaigrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.colqtdestoque1, Me.colqtdvendas1, Me.colcustoestoque1, Me.colvalorvendas1, Me.colcustovendas1})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colfantasia, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceCell.Options.UseTextOptions = True
        Me.colfantasia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        '
        'colqtdestoque1
        '
        Me.colqtdestoque1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdestoque1.AppearanceCell.Options.UseFont = True
        Me.colqtdestoque1.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdestoque1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoque1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoque1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdestoque1.AppearanceHeader.Options.UseFont = True
        Me.colqtdestoque1.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdestoque1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoque1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoque1.Caption = "Qtd. Estoque"
        Me.colqtdestoque1.DisplayFormat.FormatString = "n0"
        Me.colqtdestoque1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdestoque1.FieldName = "qtdestoque"
        Me.colqtdestoque1.Name = "colqtdestoque1"
        Me.colqtdestoque1.OptionsColumn.AllowEdit = False
        Me.colqtdestoque1.OptionsColumn.AllowFocus = False
        Me.colqtdestoque1.Visible = True
        Me.colqtdestoque1.VisibleIndex = 1
        '
        'colqtdvendas1
        '
        Me.colqtdvendas1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdvendas1.AppearanceCell.Options.UseFont = True
        Me.colqtdvendas1.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdvendas1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdvendas1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdvendas1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdvendas1.AppearanceHeader.Options.UseFont = True
        Me.colqtdvendas1.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdvendas1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdvendas1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdvendas1.Caption = "Qtd. Vendas"
        Me.colqtdvendas1.DisplayFormat.FormatString = "n0"
        Me.colqtdvendas1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdvendas1.FieldName = "qtdvendas"
        Me.colqtdvendas1.Name = "colqtdvendas1"
        Me.colqtdvendas1.OptionsColumn.AllowEdit = False
        Me.colqtdvendas1.OptionsColumn.AllowFocus = False
        Me.colqtdvendas1.Visible = True
        Me.colqtdvendas1.VisibleIndex = 2
        '
        'colcustoestoque1
        '
        Me.colcustoestoque1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoestoque1.AppearanceCell.Options.UseFont = True
        Me.colcustoestoque1.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoestoque1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoque1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoque1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoestoque1.AppearanceHeader.Options.UseFont = True
        Me.colcustoestoque1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoestoque1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoque1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoque1.Caption = "Custo Estoque"
        Me.colcustoestoque1.DisplayFormat.FormatString = "n2"
        Me.colcustoestoque1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoestoque1.FieldName = "custoestoque"
        Me.colcustoestoque1.Name = "colcustoestoque1"
        Me.colcustoestoque1.OptionsColumn.AllowEdit = False
        Me.colcustoestoque1.OptionsColumn.AllowFocus = False
        Me.colcustoestoque1.Visible = True
        Me.colcustoestoque1.VisibleIndex = 3
        '
        'colvalorvendas1
        '
        Me.colvalorvendas1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorvendas1.AppearanceCell.Options.UseFont = True
        Me.colvalorvendas1.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorvendas1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorvendas1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorvendas1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorvendas1.AppearanceHeader.Options.UseFont = True
        Me.colvalorvendas1.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorvendas1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorvendas1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorvendas1.Caption = "Valor Vendas"
        Me.colvalorvendas1.DisplayFormat.FormatString = "n2"
        Me.colvalorvendas1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorvendas1.FieldName = "valorvendas"
        Me.colvalorvendas1.Name = "colvalorvendas1"
        Me.colvalorvendas1.OptionsColumn.AllowEdit = False
        Me.colvalorvendas1.OptionsColumn.AllowFocus = False
        Me.colvalorvendas1.Visible = True
        Me.colvalorvendas1.VisibleIndex = 4
        '
        'colcustovendas1
        '
        Me.colcustovendas1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustovendas1.AppearanceCell.Options.UseFont = True
        Me.colcustovendas1.AppearanceCell.Options.UseTextOptions = True
        Me.colcustovendas1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustovendas1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustovendas1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustovendas1.AppearanceHeader.Options.UseFont = True
        Me.colcustovendas1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustovendas1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustovendas1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustovendas1.Caption = "Custo Vendas"
        Me.colcustovendas1.DisplayFormat.FormatString = "n2"
        Me.colcustovendas1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustovendas1.FieldName = "custovendas"
        Me.colcustovendas1.Name = "colcustovendas1"
        Me.colcustovendas1.OptionsColumn.AllowEdit = False
        Me.colcustovendas1.OptionsColumn.AllowFocus = False
        Me.colcustovendas1.Visible = True
        Me.colcustovendas1.VisibleIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PaigrupoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode1.RelationName = "DetalheLoja"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 47)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHypertextLabel1, Me.RepositoryItemHyperLinkEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(998, 623)
        Me.GridControl1.TabIndex = 38
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'PaigrupoBindingSource
        '
        Me.PaigrupoBindingSource.DataMember = "pai_grupo"
        Me.PaigrupoBindingSource.DataSource = Me.DsConsultas
        '
        'DsConsultas
        '
        Me.DsConsultas.DataSetName = "dsConsultas"
        Me.DsConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colqtdestoque, Me.colqtdvendas, Me.colcustoestoque, Me.colvalorvendas, Me.colcustovendas})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Categoria"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'colqtdestoque
        '
        Me.colqtdestoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdestoque.AppearanceCell.Options.UseFont = True
        Me.colqtdestoque.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdestoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdestoque.AppearanceHeader.Options.UseFont = True
        Me.colqtdestoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdestoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoque.Caption = "Qtd. Estoque"
        Me.colqtdestoque.DisplayFormat.FormatString = "n0"
        Me.colqtdestoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdestoque.FieldName = "qtdestoque"
        Me.colqtdestoque.Name = "colqtdestoque"
        Me.colqtdestoque.OptionsColumn.AllowEdit = False
        Me.colqtdestoque.OptionsColumn.AllowFocus = False
        Me.colqtdestoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdestoque", "{0:n0}")})
        Me.colqtdestoque.Visible = True
        Me.colqtdestoque.VisibleIndex = 1
        '
        'colqtdvendas
        '
        Me.colqtdvendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdvendas.AppearanceCell.Options.UseFont = True
        Me.colqtdvendas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdvendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdvendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdvendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdvendas.AppearanceHeader.Options.UseFont = True
        Me.colqtdvendas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdvendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdvendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdvendas.Caption = "Qtd. Vendas"
        Me.colqtdvendas.DisplayFormat.FormatString = "n0"
        Me.colqtdvendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdvendas.FieldName = "qtdvendas"
        Me.colqtdvendas.Name = "colqtdvendas"
        Me.colqtdvendas.OptionsColumn.AllowEdit = False
        Me.colqtdvendas.OptionsColumn.AllowFocus = False
        Me.colqtdvendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdvendas", "{0:n0}")})
        Me.colqtdvendas.Visible = True
        Me.colqtdvendas.VisibleIndex = 2
        '
        'colcustoestoque
        '
        Me.colcustoestoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoestoque.AppearanceCell.Options.UseFont = True
        Me.colcustoestoque.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoestoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustoestoque.AppearanceHeader.Options.UseFont = True
        Me.colcustoestoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoestoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoque.Caption = "Custo Estoque"
        Me.colcustoestoque.DisplayFormat.FormatString = "n2"
        Me.colcustoestoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoestoque.FieldName = "custoestoque"
        Me.colcustoestoque.Name = "colcustoestoque"
        Me.colcustoestoque.OptionsColumn.AllowEdit = False
        Me.colcustoestoque.OptionsColumn.AllowFocus = False
        Me.colcustoestoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custoestoque", "{0:n2}")})
        Me.colcustoestoque.Visible = True
        Me.colcustoestoque.VisibleIndex = 3
        '
        'colvalorvendas
        '
        Me.colvalorvendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorvendas.AppearanceCell.Options.UseFont = True
        Me.colvalorvendas.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorvendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorvendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorvendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorvendas.AppearanceHeader.Options.UseFont = True
        Me.colvalorvendas.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorvendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorvendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorvendas.Caption = "Valor Vendas"
        Me.colvalorvendas.DisplayFormat.FormatString = "n2"
        Me.colvalorvendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorvendas.FieldName = "valorvendas"
        Me.colvalorvendas.Name = "colvalorvendas"
        Me.colvalorvendas.OptionsColumn.AllowEdit = False
        Me.colvalorvendas.OptionsColumn.AllowFocus = False
        Me.colvalorvendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorvendas", "{0:n2}")})
        Me.colvalorvendas.Visible = True
        Me.colvalorvendas.VisibleIndex = 4
        '
        'colcustovendas
        '
        Me.colcustovendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustovendas.AppearanceCell.Options.UseFont = True
        Me.colcustovendas.AppearanceCell.Options.UseTextOptions = True
        Me.colcustovendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustovendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustovendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcustovendas.AppearanceHeader.Options.UseFont = True
        Me.colcustovendas.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustovendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustovendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustovendas.Caption = "Custo Vendas"
        Me.colcustovendas.DisplayFormat.FormatString = "n2"
        Me.colcustovendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustovendas.FieldName = "custovendas"
        Me.colcustovendas.Name = "colcustovendas"
        Me.colcustovendas.OptionsColumn.AllowEdit = False
        Me.colcustovendas.OptionsColumn.AllowFocus = False
        Me.colcustovendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custovendas", "{0:n2}")})
        Me.colcustovendas.Visible = True
        Me.colcustovendas.VisibleIndex = 5
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'GeneroBindingSource
        '
        Me.GeneroBindingSource.DataMember = "genero"
        Me.GeneroBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DetalheLoja"
        Me.BindingSource1.DataSource = Me.PaigrupoBindingSource
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblTopo)
        Me.PanelControl1.Controls.Add(Me.cmdClose)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(998, 47)
        Me.PanelControl1.TabIndex = 39
        '
        'lblTopo
        '
        Me.lblTopo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopo.Appearance.Options.UseFont = True
        Me.lblTopo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTopo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTopo.Location = New System.Drawing.Point(45, 2)
        Me.lblTopo.Name = "lblTopo"
        Me.lblTopo.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTopo.Size = New System.Drawing.Size(951, 43)
        Me.lblTopo.TabIndex = 0
        '
        'cmdClose
        '
        Me.cmdClose.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdClose.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdClose.ImageOptions.SvgImage = CType(resources.GetObject("cmdClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdClose.Location = New System.Drawing.Point(2, 2)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(43, 43)
        Me.cmdClose.TabIndex = 1
        '
        'frmCR_EstoqueVendasCascata2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_EstoqueVendasCascata2"
        Me.ShowInTaskbar = False
        Me.Text = "Estoque e Vendas - Sintético/Analítico - CATEGORIA"
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaigrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GeneroBindingSource As BindingSource
    Friend WithEvents DsProduto As dsProduto
    Friend WithEvents MarcaBindingSource As BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PaigrupoBindingSource As BindingSource
    Friend WithEvents DsConsultas As dsConsultas
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdestoque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdvendas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcustoestoque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcustovendas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorvendas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdestoque1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdvendas1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcustoestoque1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorvendas1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcustovendas1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblTopo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
End Class
