<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_VendasDiariasVendedor
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasDiariasVendedor))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GroupButtonImageOptions4 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.VendasdiariasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colvendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cold31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendasdiariasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.SuspendLayout()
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
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(5, 25)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.LojaBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "fantasia"
        Me.LookUpEdit2.Properties.DropDownRows = 15
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Size = New System.Drawing.Size(193, 24)
        Me.LookUpEdit2.TabIndex = 0
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(103, 37)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 12
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 37)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 11
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 114
        Me.NavBarControl1.Size = New System.Drawing.Size(114, 661)
        Me.NavBarControl1.TabIndex = 15
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Exportar"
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
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.VendasdiariasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(322, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(662, 661)
        Me.GridControl1.TabIndex = 16
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VendasdiariasBindingSource
        '
        Me.VendasdiariasBindingSource.DataMember = "vendas_diarias"
        Me.VendasdiariasBindingSource.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.FooterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvendedor, Me.cold01, Me.cold02, Me.cold03, Me.cold04, Me.cold05, Me.cold06, Me.cold07, Me.cold08, Me.cold09, Me.cold10, Me.cold11, Me.cold12, Me.cold13, Me.cold14, Me.cold15, Me.cold16, Me.cold17, Me.cold18, Me.cold19, Me.cold20, Me.cold21, Me.cold22, Me.cold23, Me.cold24, Me.cold25, Me.cold26, Me.cold27, Me.cold28, Me.cold29, Me.cold30, Me.cold31, Me.GridColumn1})
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression2.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[GridColumn1] < 0"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colvendedor
        '
        Me.colvendedor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendedor.AppearanceCell.Options.UseFont = True
        Me.colvendedor.AppearanceCell.Options.UseTextOptions = True
        Me.colvendedor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendedor.AppearanceHeader.BackColor = System.Drawing.Color.Beige
        Me.colvendedor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendedor.AppearanceHeader.Options.UseBackColor = True
        Me.colvendedor.AppearanceHeader.Options.UseFont = True
        Me.colvendedor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvendedor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendedor.Caption = "Vendedor"
        Me.colvendedor.FieldName = "vendedor"
        Me.colvendedor.Name = "colvendedor"
        Me.colvendedor.OptionsColumn.AllowEdit = False
        Me.colvendedor.OptionsColumn.AllowFocus = False
        Me.colvendedor.Visible = True
        Me.colvendedor.VisibleIndex = 0
        Me.colvendedor.Width = 80
        '
        'cold01
        '
        Me.cold01.AppearanceCell.Options.UseTextOptions = True
        Me.cold01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold01.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold01.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold01.AppearanceHeader.Options.UseTextOptions = True
        Me.cold01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold01.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold01.DisplayFormat.FormatString = "n2"
        Me.cold01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold01.FieldName = "d01"
        Me.cold01.Name = "cold01"
        Me.cold01.OptionsColumn.AllowEdit = False
        Me.cold01.OptionsColumn.AllowFocus = False
        Me.cold01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d01", "{0:n2}")})
        Me.cold01.Visible = True
        Me.cold01.VisibleIndex = 1
        Me.cold01.Width = 22
        '
        'cold02
        '
        Me.cold02.AppearanceCell.Options.UseTextOptions = True
        Me.cold02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold02.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold02.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold02.AppearanceHeader.Options.UseTextOptions = True
        Me.cold02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold02.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold02.DisplayFormat.FormatString = "n2"
        Me.cold02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold02.FieldName = "d02"
        Me.cold02.Name = "cold02"
        Me.cold02.OptionsColumn.AllowEdit = False
        Me.cold02.OptionsColumn.AllowFocus = False
        Me.cold02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d02", "{0:n2}")})
        Me.cold02.Visible = True
        Me.cold02.VisibleIndex = 2
        Me.cold02.Width = 22
        '
        'cold03
        '
        Me.cold03.AppearanceCell.Options.UseTextOptions = True
        Me.cold03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold03.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold03.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold03.AppearanceHeader.Options.UseTextOptions = True
        Me.cold03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold03.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold03.DisplayFormat.FormatString = "n2"
        Me.cold03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold03.FieldName = "d03"
        Me.cold03.Name = "cold03"
        Me.cold03.OptionsColumn.AllowEdit = False
        Me.cold03.OptionsColumn.AllowFocus = False
        Me.cold03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d03", "{0:n2}")})
        Me.cold03.Visible = True
        Me.cold03.VisibleIndex = 3
        Me.cold03.Width = 22
        '
        'cold04
        '
        Me.cold04.AppearanceCell.Options.UseTextOptions = True
        Me.cold04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold04.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold04.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold04.AppearanceHeader.Options.UseTextOptions = True
        Me.cold04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold04.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold04.DisplayFormat.FormatString = "n2"
        Me.cold04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold04.FieldName = "d04"
        Me.cold04.Name = "cold04"
        Me.cold04.OptionsColumn.AllowEdit = False
        Me.cold04.OptionsColumn.AllowFocus = False
        Me.cold04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d04", "{0:n2}")})
        Me.cold04.Visible = True
        Me.cold04.VisibleIndex = 4
        Me.cold04.Width = 22
        '
        'cold05
        '
        Me.cold05.AppearanceCell.Options.UseTextOptions = True
        Me.cold05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold05.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold05.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold05.AppearanceHeader.Options.UseTextOptions = True
        Me.cold05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold05.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold05.DisplayFormat.FormatString = "n2"
        Me.cold05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold05.FieldName = "d05"
        Me.cold05.Name = "cold05"
        Me.cold05.OptionsColumn.AllowEdit = False
        Me.cold05.OptionsColumn.AllowFocus = False
        Me.cold05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d05", "{0:n2}")})
        Me.cold05.Visible = True
        Me.cold05.VisibleIndex = 5
        Me.cold05.Width = 22
        '
        'cold06
        '
        Me.cold06.AppearanceCell.Options.UseTextOptions = True
        Me.cold06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold06.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold06.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold06.AppearanceHeader.Options.UseTextOptions = True
        Me.cold06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold06.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold06.DisplayFormat.FormatString = "n2"
        Me.cold06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold06.FieldName = "d06"
        Me.cold06.Name = "cold06"
        Me.cold06.OptionsColumn.AllowEdit = False
        Me.cold06.OptionsColumn.AllowFocus = False
        Me.cold06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d06", "{0:n2}")})
        Me.cold06.Visible = True
        Me.cold06.VisibleIndex = 6
        Me.cold06.Width = 22
        '
        'cold07
        '
        Me.cold07.AppearanceCell.Options.UseTextOptions = True
        Me.cold07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold07.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold07.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold07.AppearanceHeader.Options.UseTextOptions = True
        Me.cold07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold07.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold07.DisplayFormat.FormatString = "n2"
        Me.cold07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold07.FieldName = "d07"
        Me.cold07.Name = "cold07"
        Me.cold07.OptionsColumn.AllowEdit = False
        Me.cold07.OptionsColumn.AllowFocus = False
        Me.cold07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d07", "{0:n2}")})
        Me.cold07.Visible = True
        Me.cold07.VisibleIndex = 7
        Me.cold07.Width = 22
        '
        'cold08
        '
        Me.cold08.AppearanceCell.Options.UseTextOptions = True
        Me.cold08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold08.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold08.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold08.AppearanceHeader.Options.UseTextOptions = True
        Me.cold08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold08.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold08.DisplayFormat.FormatString = "n2"
        Me.cold08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold08.FieldName = "d08"
        Me.cold08.Name = "cold08"
        Me.cold08.OptionsColumn.AllowEdit = False
        Me.cold08.OptionsColumn.AllowFocus = False
        Me.cold08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d08", "{0:n2}")})
        Me.cold08.Visible = True
        Me.cold08.VisibleIndex = 8
        Me.cold08.Width = 22
        '
        'cold09
        '
        Me.cold09.AppearanceCell.Options.UseTextOptions = True
        Me.cold09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold09.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold09.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold09.AppearanceHeader.Options.UseTextOptions = True
        Me.cold09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold09.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold09.DisplayFormat.FormatString = "n2"
        Me.cold09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold09.FieldName = "d09"
        Me.cold09.Name = "cold09"
        Me.cold09.OptionsColumn.AllowEdit = False
        Me.cold09.OptionsColumn.AllowFocus = False
        Me.cold09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d09", "{0:n2}")})
        Me.cold09.Visible = True
        Me.cold09.VisibleIndex = 9
        Me.cold09.Width = 22
        '
        'cold10
        '
        Me.cold10.AppearanceCell.Options.UseTextOptions = True
        Me.cold10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold10.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold10.AppearanceHeader.Options.UseTextOptions = True
        Me.cold10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold10.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold10.DisplayFormat.FormatString = "n2"
        Me.cold10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold10.FieldName = "d10"
        Me.cold10.Name = "cold10"
        Me.cold10.OptionsColumn.AllowEdit = False
        Me.cold10.OptionsColumn.AllowFocus = False
        Me.cold10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d10", "{0:n2}")})
        Me.cold10.Visible = True
        Me.cold10.VisibleIndex = 10
        Me.cold10.Width = 22
        '
        'cold11
        '
        Me.cold11.AppearanceCell.Options.UseTextOptions = True
        Me.cold11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold11.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold11.AppearanceHeader.Options.UseTextOptions = True
        Me.cold11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold11.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold11.DisplayFormat.FormatString = "n2"
        Me.cold11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold11.FieldName = "d11"
        Me.cold11.Name = "cold11"
        Me.cold11.OptionsColumn.AllowEdit = False
        Me.cold11.OptionsColumn.AllowFocus = False
        Me.cold11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d11", "{0:n2}")})
        Me.cold11.Visible = True
        Me.cold11.VisibleIndex = 11
        Me.cold11.Width = 22
        '
        'cold12
        '
        Me.cold12.AppearanceCell.Options.UseTextOptions = True
        Me.cold12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold12.AppearanceHeader.Options.UseTextOptions = True
        Me.cold12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold12.DisplayFormat.FormatString = "n2"
        Me.cold12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold12.FieldName = "d12"
        Me.cold12.Name = "cold12"
        Me.cold12.OptionsColumn.AllowEdit = False
        Me.cold12.OptionsColumn.AllowFocus = False
        Me.cold12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d12", "{0:n2}")})
        Me.cold12.Visible = True
        Me.cold12.VisibleIndex = 12
        Me.cold12.Width = 22
        '
        'cold13
        '
        Me.cold13.AppearanceCell.Options.UseTextOptions = True
        Me.cold13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold13.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold13.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold13.AppearanceHeader.Options.UseTextOptions = True
        Me.cold13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold13.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold13.DisplayFormat.FormatString = "n2"
        Me.cold13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold13.FieldName = "d13"
        Me.cold13.Name = "cold13"
        Me.cold13.OptionsColumn.AllowEdit = False
        Me.cold13.OptionsColumn.AllowFocus = False
        Me.cold13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d13", "{0:n2}")})
        Me.cold13.Visible = True
        Me.cold13.VisibleIndex = 13
        Me.cold13.Width = 22
        '
        'cold14
        '
        Me.cold14.AppearanceCell.Options.UseTextOptions = True
        Me.cold14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold14.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold14.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold14.AppearanceHeader.Options.UseTextOptions = True
        Me.cold14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold14.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold14.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold14.DisplayFormat.FormatString = "n2"
        Me.cold14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold14.FieldName = "d14"
        Me.cold14.Name = "cold14"
        Me.cold14.OptionsColumn.AllowEdit = False
        Me.cold14.OptionsColumn.AllowFocus = False
        Me.cold14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d14", "{0:n2}")})
        Me.cold14.Visible = True
        Me.cold14.VisibleIndex = 14
        Me.cold14.Width = 22
        '
        'cold15
        '
        Me.cold15.AppearanceCell.Options.UseTextOptions = True
        Me.cold15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold15.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold15.AppearanceHeader.Options.UseTextOptions = True
        Me.cold15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold15.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold15.DisplayFormat.FormatString = "n2"
        Me.cold15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold15.FieldName = "d15"
        Me.cold15.Name = "cold15"
        Me.cold15.OptionsColumn.AllowEdit = False
        Me.cold15.OptionsColumn.AllowFocus = False
        Me.cold15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d15", "{0:n2}")})
        Me.cold15.Visible = True
        Me.cold15.VisibleIndex = 15
        Me.cold15.Width = 22
        '
        'cold16
        '
        Me.cold16.AppearanceCell.Options.UseTextOptions = True
        Me.cold16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold16.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold16.AppearanceHeader.Options.UseTextOptions = True
        Me.cold16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold16.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold16.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold16.DisplayFormat.FormatString = "n2"
        Me.cold16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold16.FieldName = "d16"
        Me.cold16.Name = "cold16"
        Me.cold16.OptionsColumn.AllowEdit = False
        Me.cold16.OptionsColumn.AllowFocus = False
        Me.cold16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d16", "{0:n2}")})
        Me.cold16.Visible = True
        Me.cold16.VisibleIndex = 16
        Me.cold16.Width = 22
        '
        'cold17
        '
        Me.cold17.AppearanceCell.Options.UseTextOptions = True
        Me.cold17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold17.AppearanceHeader.Options.UseTextOptions = True
        Me.cold17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold17.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold17.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold17.DisplayFormat.FormatString = "n2"
        Me.cold17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold17.FieldName = "d17"
        Me.cold17.Name = "cold17"
        Me.cold17.OptionsColumn.AllowEdit = False
        Me.cold17.OptionsColumn.AllowFocus = False
        Me.cold17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d17", "{0:n2}")})
        Me.cold17.Visible = True
        Me.cold17.VisibleIndex = 17
        Me.cold17.Width = 22
        '
        'cold18
        '
        Me.cold18.AppearanceCell.Options.UseTextOptions = True
        Me.cold18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold18.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold18.AppearanceHeader.Options.UseTextOptions = True
        Me.cold18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold18.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold18.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold18.DisplayFormat.FormatString = "n2"
        Me.cold18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold18.FieldName = "d18"
        Me.cold18.Name = "cold18"
        Me.cold18.OptionsColumn.AllowEdit = False
        Me.cold18.OptionsColumn.AllowFocus = False
        Me.cold18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d18", "{0:n2}")})
        Me.cold18.Visible = True
        Me.cold18.VisibleIndex = 18
        Me.cold18.Width = 22
        '
        'cold19
        '
        Me.cold19.AppearanceCell.Options.UseTextOptions = True
        Me.cold19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold19.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold19.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold19.AppearanceHeader.Options.UseTextOptions = True
        Me.cold19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold19.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold19.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold19.DisplayFormat.FormatString = "n2"
        Me.cold19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold19.FieldName = "d19"
        Me.cold19.Name = "cold19"
        Me.cold19.OptionsColumn.AllowEdit = False
        Me.cold19.OptionsColumn.AllowFocus = False
        Me.cold19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d19", "{0:n2}")})
        Me.cold19.Visible = True
        Me.cold19.VisibleIndex = 19
        Me.cold19.Width = 22
        '
        'cold20
        '
        Me.cold20.AppearanceCell.Options.UseTextOptions = True
        Me.cold20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold20.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold20.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold20.AppearanceHeader.Options.UseTextOptions = True
        Me.cold20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold20.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold20.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold20.DisplayFormat.FormatString = "n2"
        Me.cold20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold20.FieldName = "d20"
        Me.cold20.Name = "cold20"
        Me.cold20.OptionsColumn.AllowEdit = False
        Me.cold20.OptionsColumn.AllowFocus = False
        Me.cold20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d20", "{0:n2}")})
        Me.cold20.Visible = True
        Me.cold20.VisibleIndex = 20
        Me.cold20.Width = 22
        '
        'cold21
        '
        Me.cold21.AppearanceCell.Options.UseTextOptions = True
        Me.cold21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold21.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold21.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold21.AppearanceHeader.Options.UseTextOptions = True
        Me.cold21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold21.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold21.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold21.DisplayFormat.FormatString = "n2"
        Me.cold21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold21.FieldName = "d21"
        Me.cold21.Name = "cold21"
        Me.cold21.OptionsColumn.AllowEdit = False
        Me.cold21.OptionsColumn.AllowFocus = False
        Me.cold21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d21", "{0:n2}")})
        Me.cold21.Visible = True
        Me.cold21.VisibleIndex = 21
        Me.cold21.Width = 22
        '
        'cold22
        '
        Me.cold22.AppearanceCell.Options.UseTextOptions = True
        Me.cold22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold22.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold22.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold22.AppearanceHeader.Options.UseTextOptions = True
        Me.cold22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold22.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold22.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold22.DisplayFormat.FormatString = "n2"
        Me.cold22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold22.FieldName = "d22"
        Me.cold22.Name = "cold22"
        Me.cold22.OptionsColumn.AllowEdit = False
        Me.cold22.OptionsColumn.AllowFocus = False
        Me.cold22.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d22", "{0:n2}")})
        Me.cold22.Visible = True
        Me.cold22.VisibleIndex = 22
        Me.cold22.Width = 22
        '
        'cold23
        '
        Me.cold23.AppearanceCell.Options.UseTextOptions = True
        Me.cold23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold23.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold23.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold23.AppearanceHeader.Options.UseTextOptions = True
        Me.cold23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold23.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold23.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold23.DisplayFormat.FormatString = "n2"
        Me.cold23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold23.FieldName = "d23"
        Me.cold23.Name = "cold23"
        Me.cold23.OptionsColumn.AllowEdit = False
        Me.cold23.OptionsColumn.AllowFocus = False
        Me.cold23.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d23", "{0:n2}")})
        Me.cold23.Visible = True
        Me.cold23.VisibleIndex = 23
        Me.cold23.Width = 22
        '
        'cold24
        '
        Me.cold24.AppearanceCell.Options.UseTextOptions = True
        Me.cold24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold24.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold24.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold24.AppearanceHeader.Options.UseTextOptions = True
        Me.cold24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold24.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold24.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold24.DisplayFormat.FormatString = "n2"
        Me.cold24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold24.FieldName = "d24"
        Me.cold24.Name = "cold24"
        Me.cold24.OptionsColumn.AllowEdit = False
        Me.cold24.OptionsColumn.AllowFocus = False
        Me.cold24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d24", "{0:n2}")})
        Me.cold24.Visible = True
        Me.cold24.VisibleIndex = 24
        Me.cold24.Width = 22
        '
        'cold25
        '
        Me.cold25.AppearanceCell.Options.UseTextOptions = True
        Me.cold25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold25.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold25.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold25.AppearanceHeader.Options.UseTextOptions = True
        Me.cold25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold25.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold25.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold25.DisplayFormat.FormatString = "n2"
        Me.cold25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold25.FieldName = "d25"
        Me.cold25.Name = "cold25"
        Me.cold25.OptionsColumn.AllowEdit = False
        Me.cold25.OptionsColumn.AllowFocus = False
        Me.cold25.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d25", "{0:n2}")})
        Me.cold25.Visible = True
        Me.cold25.VisibleIndex = 25
        Me.cold25.Width = 22
        '
        'cold26
        '
        Me.cold26.AppearanceCell.Options.UseTextOptions = True
        Me.cold26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold26.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold26.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold26.AppearanceHeader.Options.UseTextOptions = True
        Me.cold26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold26.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold26.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold26.DisplayFormat.FormatString = "n2"
        Me.cold26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold26.FieldName = "d26"
        Me.cold26.Name = "cold26"
        Me.cold26.OptionsColumn.AllowEdit = False
        Me.cold26.OptionsColumn.AllowFocus = False
        Me.cold26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d26", "{0:n2}")})
        Me.cold26.Visible = True
        Me.cold26.VisibleIndex = 26
        Me.cold26.Width = 22
        '
        'cold27
        '
        Me.cold27.AppearanceCell.Options.UseTextOptions = True
        Me.cold27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold27.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold27.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold27.AppearanceHeader.Options.UseTextOptions = True
        Me.cold27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold27.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold27.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold27.DisplayFormat.FormatString = "n2"
        Me.cold27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold27.FieldName = "d27"
        Me.cold27.Name = "cold27"
        Me.cold27.OptionsColumn.AllowEdit = False
        Me.cold27.OptionsColumn.AllowFocus = False
        Me.cold27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d27", "{0:n2}")})
        Me.cold27.Visible = True
        Me.cold27.VisibleIndex = 27
        Me.cold27.Width = 22
        '
        'cold28
        '
        Me.cold28.AppearanceCell.Options.UseTextOptions = True
        Me.cold28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold28.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold28.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold28.AppearanceHeader.Options.UseTextOptions = True
        Me.cold28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold28.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold28.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold28.DisplayFormat.FormatString = "n2"
        Me.cold28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold28.FieldName = "d28"
        Me.cold28.Name = "cold28"
        Me.cold28.OptionsColumn.AllowEdit = False
        Me.cold28.OptionsColumn.AllowFocus = False
        Me.cold28.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d28", "{0:n2}")})
        Me.cold28.Visible = True
        Me.cold28.VisibleIndex = 28
        Me.cold28.Width = 22
        '
        'cold29
        '
        Me.cold29.AppearanceCell.Options.UseTextOptions = True
        Me.cold29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold29.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold29.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold29.AppearanceHeader.Options.UseTextOptions = True
        Me.cold29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold29.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold29.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold29.DisplayFormat.FormatString = "n2"
        Me.cold29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold29.FieldName = "d29"
        Me.cold29.Name = "cold29"
        Me.cold29.OptionsColumn.AllowEdit = False
        Me.cold29.OptionsColumn.AllowFocus = False
        Me.cold29.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d29", "{0:n2}")})
        Me.cold29.Visible = True
        Me.cold29.VisibleIndex = 29
        Me.cold29.Width = 22
        '
        'cold30
        '
        Me.cold30.AppearanceCell.Options.UseTextOptions = True
        Me.cold30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold30.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold30.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold30.AppearanceHeader.Options.UseTextOptions = True
        Me.cold30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold30.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold30.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold30.DisplayFormat.FormatString = "n2"
        Me.cold30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold30.FieldName = "d30"
        Me.cold30.Name = "cold30"
        Me.cold30.OptionsColumn.AllowEdit = False
        Me.cold30.OptionsColumn.AllowFocus = False
        Me.cold30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d30", "{0:n2}")})
        Me.cold30.Visible = True
        Me.cold30.VisibleIndex = 30
        Me.cold30.Width = 22
        '
        'cold31
        '
        Me.cold31.AppearanceCell.Options.UseTextOptions = True
        Me.cold31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold31.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold31.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold31.AppearanceHeader.Options.UseTextOptions = True
        Me.cold31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cold31.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cold31.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cold31.DisplayFormat.FormatString = "n2"
        Me.cold31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cold31.FieldName = "d31"
        Me.cold31.Name = "cold31"
        Me.cold31.OptionsColumn.AllowEdit = False
        Me.cold31.OptionsColumn.AllowFocus = False
        Me.cold31.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "d31", "{0:n2}")})
        Me.cold31.Visible = True
        Me.cold31.VisibleIndex = 31
        Me.cold31.Width = 22
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.BackColor = System.Drawing.Color.Beige
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Total"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:n2}")})
        Me.GridColumn1.UnboundExpression = resources.GetString("GridColumn1.UnboundExpression")
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 32
        Me.GridColumn1.Width = 40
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
        Me.NavBarControl2.Location = New System.Drawing.Point(114, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 55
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
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.GroupControl2)
        Me.PanelControl17.Controls.Add(Me.GroupControl7)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 628)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 124)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 55)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "Loja"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.dtFinal)
        Me.GroupControl7.Controls.Add(Me.LabelControl1)
        Me.GroupControl7.Controls.Add(Me.dtInicio)
        Me.GroupControl7.Controls.Add(Me.LabelControl2)
        GroupButtonImageOptions4.ImageUri.Uri = "XLS;Size16x16;GrayScaled"
        Me.GroupControl7.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Datas", True, GroupButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl7.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl7.TabIndex = 15
        Me.GroupControl7.Text = "Período"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(104, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "ATÉ:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "DE:"
        '
        'frmCR_VendasDiariasVendedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasDiariasVendedor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendas Diárias por Loja/Vendedor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendasdiariasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents VendasdiariasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCR As LordaNor.dsCR
    Friend WithEvents colvendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cold31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
