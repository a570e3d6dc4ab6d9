<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCR_VendasCategoria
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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBar3DSeriesView1 As DevExpress.XtraCharts.SideBySideBar3DSeriesView = New DevExpress.XtraCharts.SideBySideBar3DSeriesView()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasCategoria))
        Dim ButtonsPanelControl_ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.grafico_lojaBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.vendas_categoriaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltotal_venda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LojaresumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.fraGrafico = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optModalidade = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirGrafico = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLista = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDetalharGenero = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluirCor = New DevExpress.XtraNavBar.NavBarItem()
        Me.estoque_categoriaBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.grafico_lojaBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vendas_categoriaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBar3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrafico.SuspendLayout()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optModalidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.estoque_categoriaBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grafico_lojaBindingSource2
        '
        Me.grafico_lojaBindingSource2.DataMember = "grafico_loja"
        Me.grafico_lojaBindingSource2.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'vendas_categoriaBindingSource1
        '
        Me.vendas_categoriaBindingSource1.DataMember = "vendas_categoria"
        Me.vendas_categoriaBindingSource1.DataSource = Me.DsCR
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl2.Controls.Add(Me.NavBarControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(114, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(870, 662)
        Me.PanelControl2.TabIndex = 12
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(210, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.ChartControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(658, 658)
        Me.SplitContainerControl1.SplitterPosition = 527
        Me.SplitContainerControl1.TabIndex = 14
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.grafico_lojaBindingSource2
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(527, 658)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.coltotal_venda, Me.GridColumn1, Me.GridColumn4, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Categoria"
        Me.colfantasia.FieldName = "fantasia"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 87
        '
        'coltotal_venda
        '
        Me.coltotal_venda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceCell.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_venda.AppearanceHeader.Options.UseFont = True
        Me.coltotal_venda.AppearanceHeader.Options.UseTextOptions = True
        Me.coltotal_venda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal_venda.Caption = "Vendas"
        Me.coltotal_venda.DisplayFormat.FormatString = "n2"
        Me.coltotal_venda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_venda.FieldName = "venda_mes"
        Me.coltotal_venda.Name = "coltotal_venda"
        Me.coltotal_venda.OptionsColumn.AllowEdit = False
        Me.coltotal_venda.OptionsColumn.AllowFocus = False
        Me.coltotal_venda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "venda_mes", "{0:n2}")})
        Me.coltotal_venda.Visible = True
        Me.coltotal_venda.VisibleIndex = 1
        Me.coltotal_venda.Width = 97
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Quantidade Vendida"
        Me.GridColumn1.DisplayFormat.FormatString = "n0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "venda1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "venda1", "{0:n0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 77
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Estoque Atual"
        Me.GridColumn4.DisplayFormat.FormatString = "n0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "venda2"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "venda2", "{0:n0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 66
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "% Vendas Estoque"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.UnboundExpression = "Iif([venda2] == 0,  0,100 * [venda1] / [venda2] )"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 66
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "% Vendas Quantidade"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "venda3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 73
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "% Vendas R$"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "venda4"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.DsCR.estoque_por_marca
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.LegendID = -1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.Location = New System.Drawing.Point(0, 0)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "fantasia"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.grafico_lojaBindingSource2
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "Vendas do Período"
        Series1.SeriesID = 0
        Series1.TopNOptions.Count = 15
        Series1.TopNOptions.Enabled = True
        Series1.TopNOptions.OthersArgument = "Outros"
        Series1.ValueDataMembersSerializable = "venda1"
        SideBySideBarSeriesView1.Transparency = CType(135, Byte)
        Series1.View = SideBySideBarSeriesView1
        Series2.ArgumentDataMember = "fantasia"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series2.DataSource = Me.grafico_lojaBindingSource2
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.Name = "Estoque Atual"
        Series2.SeriesID = 1
        Series2.TopNOptions.Count = 1
        Series2.TopNOptions.OthersArgument = "Outros"
        Series2.ValueDataMembersSerializable = "venda2"
        Series3.ArgumentDataMember = "fantasia"
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series3.DataSource = Me.grafico_lojaBindingSource2
        Series3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series3.Name = "Vendas R$"
        Series3.SeriesID = 2
        Series3.TopNOptions.Count = 15
        Series3.TopNOptions.Enabled = True
        Series3.TopNOptions.OthersArgument = "Outros"
        Series3.ValueDataMembersSerializable = "venda_mes"
        Series4.ArgumentDataMember = "fantasia"
        Series4.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series4.DataSource = Me.grafico_lojaBindingSource2
        SideBySideBarSeriesLabel1.TextPattern = "{A}"
        Series4.Label = SideBySideBarSeriesLabel1
        Series4.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series4.Name = "Vendas %"
        Series4.SeriesID = 3
        Series4.TopNOptions.Count = 15
        Series4.TopNOptions.Enabled = True
        Series4.TopNOptions.OthersArgument = "Outros"
        Series4.ValueDataMembersSerializable = "venda_mes"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3, Series4}
        Me.ChartControl1.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Me.ChartControl1.SeriesTemplate.View = SideBySideBar3DSeriesView1
        Me.ChartControl1.Size = New System.Drawing.Size(119, 658)
        Me.ChartControl1.TabIndex = 13
        ChartTitle1.Text = "Vendas por  "
        ChartTitle1.TitleID = 0
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 658)
        Me.NavBarControl2.TabIndex = 52
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 625)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.GroupControl2)
        Me.PanelControl17.Controls.Add(Me.GroupControl4)
        Me.PanelControl17.Controls.Add(Me.GroupControl5)
        Me.PanelControl17.Controls.Add(Me.fraGrafico)
        Me.PanelControl17.Controls.Add(Me.GroupControl1)
        Me.PanelControl17.Controls.Add(Me.GroupControl3)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 625)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 434)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 13
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.SpinEdit1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 379)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 55)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Resultados"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(5, 25)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.MaskSettings.Set("mask", "n0")
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(95, 24)
        Me.SpinEdit1.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.cmbLoja)
        Me.GroupControl4.Controls.Add(Me.optLoja)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 289)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 90)
        Me.GroupControl4.TabIndex = 25
        Me.GroupControl4.Text = "Loja"
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 60)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.DataSource = Me.LojaresumoBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(194, 24)
        Me.cmbLoja.TabIndex = 7
        '
        'LojaresumoBindingSource
        '
        Me.LojaresumoBindingSource.DataMember = "loja_resumo"
        Me.LojaresumoBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        Me.optLoja.TabIndex = 1
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.dtInicio)
        Me.GroupControl5.Controls.Add(Me.dtFinal)
        Me.GroupControl5.Controls.Add(Me.LabelControl3)
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, ButtonsPanelControl_ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 218)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 71)
        Me.GroupControl5.TabIndex = 15
        Me.GroupControl5.Text = "Período"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 40)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 11
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(104, 41)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 12
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(104, 26)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "ATÉ:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "DE:"
        '
        'fraGrafico
        '
        Me.fraGrafico.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrafico.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrafico.AppearanceCaption.Options.UseFont = True
        Me.fraGrafico.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrafico.Controls.Add(Me.RadioGroup2)
        Me.fraGrafico.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraGrafico.Location = New System.Drawing.Point(2, 162)
        Me.fraGrafico.Name = "fraGrafico"
        Me.fraGrafico.Size = New System.Drawing.Size(204, 56)
        Me.fraGrafico.TabIndex = 23
        Me.fraGrafico.Text = "Gráfico"
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup2.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Pizza"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Barra")})
        Me.RadioGroup2.Size = New System.Drawing.Size(200, 32)
        Me.RadioGroup2.TabIndex = 16
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.RadioGroup1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 106)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "Tipo"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Quantidade"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Valor")})
        Me.RadioGroup1.Size = New System.Drawing.Size(200, 32)
        Me.RadioGroup1.TabIndex = 16
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optModalidade)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 104)
        Me.GroupControl3.TabIndex = 24
        Me.GroupControl3.Text = "Modalidade"
        '
        'optModalidade
        '
        Me.optModalidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optModalidade.Location = New System.Drawing.Point(2, 22)
        Me.optModalidade.Name = "optModalidade"
        Me.optModalidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optModalidade.Properties.Appearance.Options.UseFont = True
        Me.optModalidade.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Grupo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Gênero"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Categoria"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Marca")})
        Me.optModalidade.Size = New System.Drawing.Size(200, 80)
        Me.optModalidade.TabIndex = 16
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navExcluirCor, Me.navLista, Me.navImprimirGrafico, Me.navDetalharGenero})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 114
        Me.NavBarControl1.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl1.Size = New System.Drawing.Size(114, 662)
        Me.NavBarControl1.TabIndex = 11
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirGrafico), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLista), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDetalharGenero), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        Me.navPrincipal.NavigationPaneVisible = False
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navImprimirGrafico
        '
        Me.navImprimirGrafico.Appearance.Options.UseTextOptions = True
        Me.navImprimirGrafico.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirGrafico.Caption = "Imprimir Gráfico"
        Me.navImprimirGrafico.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirGrafico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirGrafico.Name = "navImprimirGrafico"
        '
        'navLista
        '
        Me.navLista.Appearance.Options.UseTextOptions = True
        Me.navLista.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLista.Caption = "Visualizar Lista"
        Me.navLista.ImageOptions.SvgImage = CType(resources.GetObject("navLista.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLista.Name = "navLista"
        '
        'navDetalharGenero
        '
        Me.navDetalharGenero.Appearance.Options.UseTextOptions = True
        Me.navDetalharGenero.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDetalharGenero.Caption = "Detalhar Gênero"
        Me.navDetalharGenero.ImageOptions.SvgImage = CType(resources.GetObject("navDetalharGenero.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navDetalharGenero.Name = "navDetalharGenero"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'navExcluirCor
        '
        Me.navExcluirCor.Appearance.Options.UseTextOptions = True
        Me.navExcluirCor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluirCor.Caption = "Excluir Cor"
        Me.navExcluirCor.ImageOptions.SmallImage = My.Resources.Resources.excluir
        Me.navExcluirCor.Name = "navExcluirCor"
        '
        'estoque_categoriaBindingSource3
        '
        Me.estoque_categoriaBindingSource3.DataMember = "estoque_categoria"
        Me.estoque_categoriaBindingSource3.DataSource = Me.DsCR
        '
        'frmCR_VendasCategoria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasCategoria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Análise Gráfica de Vendas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grafico_lojaBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vendas_categoriaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBar3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrafico.ResumeLayout(False)
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optModalidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.estoque_categoriaBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluirCor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents coltotal_venda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navLista As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsCR As LordaNor.dsCR
    Friend WithEvents vendas_categoriaBindingSource1 As BindingSource
    Friend WithEvents grafico_lojaBindingSource2 As BindingSource
    Friend WithEvents navImprimirGrafico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents estoque_categoriaBindingSource3 As BindingSource
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraGrafico As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optModalidade As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LojaresumoBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents navDetalharGenero As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit
End Class
