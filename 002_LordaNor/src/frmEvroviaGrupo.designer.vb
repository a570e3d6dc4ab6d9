Partial Class frmEvroviaGrupo
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim formatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvroviaGrupo))
        Dim ButtonsPanelControl1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.DsProduto = New LordaNor.dsProduto()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.EvroviaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultas = New LordaNor.dsConsultas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colgrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colvanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldif1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldif3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleanteriorcusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleatualcusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldif2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdestoquehoje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcustoestoquehoje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colehojevenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleatualvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleanteriorvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdestoqueanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdestoqueatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldif4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedposterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpfuturo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedanteriorqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedatualqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedposteriorqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedfuturoqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedtotalqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpant1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpatu1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpant2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpatu2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdUsuario = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdQtd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdValor = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinalCompara = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicioCompara = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvroviaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtFinalCompara.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalCompara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCompara.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioCompara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EvroviaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(208, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(776, 661)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'EvroviaBindingSource
        '
        Me.EvroviaBindingSource.DataMember = "evrovia"
        Me.EvroviaBindingSource.DataSource = Me.DsConsultas
        '
        'DsConsultas
        '
        Me.DsConsultas.DataSetName = "dsConsultas"
        Me.DsConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colgrupo, Me.colvanterior, Me.colvatual, Me.colcustoanterior, Me.colcustoatual, Me.coldif1, Me.colqtdanterior, Me.colqtdatual, Me.coldif3, Me.coleanteriorcusto, Me.coleatualcusto, Me.coldif2, Me.colqtdestoquehoje, Me.colcustoestoquehoje, Me.colehojevenda, Me.coleatualvenda, Me.coleanteriorvenda, Me.colqtdestoqueanterior, Me.colqtdestoqueatual, Me.coldif4, Me.colpedanterior, Me.colpedatual, Me.colpedposterior, Me.colpfuturo, Me.colpedtotal, Me.colpedanteriorqtd, Me.colpedatualqtd, Me.colpedposteriorqtd, Me.colpedfuturoqtd, Me.colpedtotalqtd, Me.colpant1, Me.colpatu1, Me.colpant2, Me.colpatu2})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colgrupo
        GridFormatRule1.Name = "Format0"
        formatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Silver
        formatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        formatConditionRuleValue2.Appearance.Options.HighPriority = True
        formatConditionRuleValue2.Appearance.Options.UseBackColor = True
        formatConditionRuleValue2.Appearance.Options.UseFont = True
        formatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        formatConditionRuleValue2.Value1 = "TOTAL"
        GridFormatRule1.Rule = formatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupFormat = "[#image]{1} {2}"
        Me.GridView1.GroupRowHeight = 35
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colgrupo
        '
        Me.colgrupo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgrupo.AppearanceCell.ForeColor = System.Drawing.Color.Navy
        Me.colgrupo.AppearanceCell.Options.UseFont = True
        Me.colgrupo.AppearanceCell.Options.UseForeColor = True
        Me.colgrupo.AppearanceCell.Options.UseTextOptions = True
        Me.colgrupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.AppearanceHeader.Options.UseTextOptions = True
        Me.colgrupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.Caption = "Grupo"
        Me.colgrupo.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colgrupo.FieldName = "grupo"
        Me.colgrupo.Name = "colgrupo"
        Me.colgrupo.OptionsColumn.AllowEdit = False
        Me.colgrupo.OptionsColumn.AllowFocus = False
        Me.colgrupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colgrupo.Visible = True
        Me.colgrupo.VisibleIndex = 0
        Me.colgrupo.Width = 33
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.GrupoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "grupo"
        Me.GrupoBindingSource.DataSource = Me.DsProduto
        '
        'colvanterior
        '
        Me.colvanterior.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colvanterior.AppearanceCell.Options.HighPriority = True
        Me.colvanterior.AppearanceCell.Options.UseBackColor = True
        Me.colvanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colvanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colvanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanterior.Caption = "Valor Vendas Anterior"
        Me.colvanterior.DisplayFormat.FormatString = "n0"
        Me.colvanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvanterior.FieldName = "vanterior"
        Me.colvanterior.Name = "colvanterior"
        Me.colvanterior.OptionsColumn.AllowEdit = False
        Me.colvanterior.OptionsColumn.AllowFocus = False
        Me.colvanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vanterior", "{0:n0}")})
        Me.colvanterior.Visible = True
        Me.colvanterior.VisibleIndex = 3
        Me.colvanterior.Width = 20
        '
        'colvatual
        '
        Me.colvatual.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colvatual.AppearanceCell.Options.HighPriority = True
        Me.colvatual.AppearanceCell.Options.UseBackColor = True
        Me.colvatual.AppearanceCell.Options.UseTextOptions = True
        Me.colvatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colvatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatual.Caption = "Valor Vendas Atual"
        Me.colvatual.DisplayFormat.FormatString = "n0"
        Me.colvatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvatual.FieldName = "vatual"
        Me.colvatual.Name = "colvatual"
        Me.colvatual.OptionsColumn.AllowEdit = False
        Me.colvatual.OptionsColumn.AllowFocus = False
        Me.colvatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vatual", "{0:n0}")})
        Me.colvatual.Visible = True
        Me.colvatual.VisibleIndex = 4
        Me.colvatual.Width = 20
        '
        'colcustoanterior
        '
        Me.colcustoanterior.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colcustoanterior.AppearanceCell.Options.HighPriority = True
        Me.colcustoanterior.AppearanceCell.Options.UseBackColor = True
        Me.colcustoanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoanterior.Caption = "Custo Vendas Anterior"
        Me.colcustoanterior.DisplayFormat.FormatString = "n0"
        Me.colcustoanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoanterior.FieldName = "custoanterior"
        Me.colcustoanterior.Name = "colcustoanterior"
        Me.colcustoanterior.OptionsColumn.AllowEdit = False
        Me.colcustoanterior.OptionsColumn.AllowFocus = False
        Me.colcustoanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custoanterior", "{0:n0}")})
        Me.colcustoanterior.Visible = True
        Me.colcustoanterior.VisibleIndex = 9
        Me.colcustoanterior.Width = 20
        '
        'colcustoatual
        '
        Me.colcustoatual.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colcustoatual.AppearanceCell.Options.HighPriority = True
        Me.colcustoatual.AppearanceCell.Options.UseBackColor = True
        Me.colcustoatual.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoatual.Caption = "Custo Vendas Atual"
        Me.colcustoatual.DisplayFormat.FormatString = "n0"
        Me.colcustoatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoatual.FieldName = "custoatual"
        Me.colcustoatual.Name = "colcustoatual"
        Me.colcustoatual.OptionsColumn.AllowEdit = False
        Me.colcustoatual.OptionsColumn.AllowFocus = False
        Me.colcustoatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custoatual", "{0:n0}")})
        Me.colcustoatual.Visible = True
        Me.colcustoatual.VisibleIndex = 10
        Me.colcustoatual.Width = 20
        '
        'coldif1
        '
        Me.coldif1.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.coldif1.AppearanceCell.Options.HighPriority = True
        Me.coldif1.AppearanceCell.Options.UseBackColor = True
        Me.coldif1.AppearanceCell.Options.UseTextOptions = True
        Me.coldif1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif1.AppearanceHeader.Options.UseTextOptions = True
        Me.coldif1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif1.Caption = "Diferença Vendas"
        Me.coldif1.DisplayFormat.FormatString = "n0"
        Me.coldif1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldif1.FieldName = "dif1"
        Me.coldif1.Name = "coldif1"
        Me.coldif1.OptionsColumn.AllowEdit = False
        Me.coldif1.OptionsColumn.AllowFocus = False
        Me.coldif1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "dif1", "{0:n0}")})
        Me.coldif1.Visible = True
        Me.coldif1.VisibleIndex = 5
        Me.coldif1.Width = 20
        '
        'colqtdanterior
        '
        Me.colqtdanterior.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colqtdanterior.AppearanceCell.Options.HighPriority = True
        Me.colqtdanterior.AppearanceCell.Options.UseBackColor = True
        Me.colqtdanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdanterior.Caption = "Qtd Vendas Anterior"
        Me.colqtdanterior.DisplayFormat.FormatString = "n0"
        Me.colqtdanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdanterior.FieldName = "qtdanterior"
        Me.colqtdanterior.Name = "colqtdanterior"
        Me.colqtdanterior.OptionsColumn.AllowEdit = False
        Me.colqtdanterior.OptionsColumn.AllowFocus = False
        Me.colqtdanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdanterior", "{0:n0}")})
        Me.colqtdanterior.Visible = True
        Me.colqtdanterior.VisibleIndex = 6
        Me.colqtdanterior.Width = 20
        '
        'colqtdatual
        '
        Me.colqtdatual.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colqtdatual.AppearanceCell.Options.HighPriority = True
        Me.colqtdatual.AppearanceCell.Options.UseBackColor = True
        Me.colqtdatual.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdatual.Caption = "Qtd Vendas Atual"
        Me.colqtdatual.DisplayFormat.FormatString = "n0"
        Me.colqtdatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdatual.FieldName = "qtdatual"
        Me.colqtdatual.Name = "colqtdatual"
        Me.colqtdatual.OptionsColumn.AllowEdit = False
        Me.colqtdatual.OptionsColumn.AllowFocus = False
        Me.colqtdatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdatual", "{0:n0}")})
        Me.colqtdatual.Visible = True
        Me.colqtdatual.VisibleIndex = 7
        Me.colqtdatual.Width = 20
        '
        'coldif3
        '
        Me.coldif3.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.coldif3.AppearanceCell.Options.HighPriority = True
        Me.coldif3.AppearanceCell.Options.UseBackColor = True
        Me.coldif3.AppearanceCell.Options.UseTextOptions = True
        Me.coldif3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif3.AppearanceHeader.Options.UseTextOptions = True
        Me.coldif3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif3.Caption = "Diferença Qtd Vendas"
        Me.coldif3.DisplayFormat.FormatString = "n0"
        Me.coldif3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldif3.FieldName = "dif3"
        Me.coldif3.Name = "coldif3"
        Me.coldif3.OptionsColumn.AllowEdit = False
        Me.coldif3.OptionsColumn.AllowFocus = False
        Me.coldif3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "dif3", "{0:n0}")})
        Me.coldif3.Visible = True
        Me.coldif3.VisibleIndex = 8
        Me.coldif3.Width = 20
        '
        'coleanteriorcusto
        '
        Me.coleanteriorcusto.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coleanteriorcusto.AppearanceCell.Options.HighPriority = True
        Me.coleanteriorcusto.AppearanceCell.Options.UseBackColor = True
        Me.coleanteriorcusto.AppearanceCell.Options.UseTextOptions = True
        Me.coleanteriorcusto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorcusto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorcusto.AppearanceHeader.Options.UseTextOptions = True
        Me.coleanteriorcusto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorcusto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorcusto.Caption = "Custo Estoque Anterior"
        Me.coleanteriorcusto.DisplayFormat.FormatString = "n0"
        Me.coleanteriorcusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleanteriorcusto.FieldName = "eanteriorcusto"
        Me.coleanteriorcusto.Name = "coleanteriorcusto"
        Me.coleanteriorcusto.OptionsColumn.AllowEdit = False
        Me.coleanteriorcusto.OptionsColumn.AllowFocus = False
        Me.coleanteriorcusto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorcusto", "{0:n0}")})
        Me.coleanteriorcusto.Visible = True
        Me.coleanteriorcusto.VisibleIndex = 11
        Me.coleanteriorcusto.Width = 20
        '
        'coleatualcusto
        '
        Me.coleatualcusto.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coleatualcusto.AppearanceCell.Options.HighPriority = True
        Me.coleatualcusto.AppearanceCell.Options.UseBackColor = True
        Me.coleatualcusto.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualcusto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualcusto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto.Caption = "Custo Estoque Atual"
        Me.coleatualcusto.DisplayFormat.FormatString = "n0"
        Me.coleatualcusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualcusto.FieldName = "eatualcusto"
        Me.coleatualcusto.Name = "coleatualcusto"
        Me.coleatualcusto.OptionsColumn.AllowEdit = False
        Me.coleatualcusto.OptionsColumn.AllowFocus = False
        Me.coleatualcusto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualcusto", "{0:n0}")})
        Me.coleatualcusto.Visible = True
        Me.coleatualcusto.VisibleIndex = 12
        Me.coleatualcusto.Width = 20
        '
        'coldif2
        '
        Me.coldif2.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coldif2.AppearanceCell.Options.HighPriority = True
        Me.coldif2.AppearanceCell.Options.UseBackColor = True
        Me.coldif2.AppearanceCell.Options.UseTextOptions = True
        Me.coldif2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif2.AppearanceHeader.Options.UseTextOptions = True
        Me.coldif2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif2.Caption = "Diferença Custo Estoque"
        Me.coldif2.DisplayFormat.FormatString = "n0"
        Me.coldif2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldif2.FieldName = "dif2"
        Me.coldif2.Name = "coldif2"
        Me.coldif2.OptionsColumn.AllowEdit = False
        Me.coldif2.OptionsColumn.AllowFocus = False
        Me.coldif2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "dif2", "{0:n0}")})
        Me.coldif2.Visible = True
        Me.coldif2.VisibleIndex = 13
        Me.coldif2.Width = 20
        '
        'colqtdestoquehoje
        '
        Me.colqtdestoquehoje.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colqtdestoquehoje.AppearanceCell.Options.HighPriority = True
        Me.colqtdestoquehoje.AppearanceCell.Options.UseBackColor = True
        Me.colqtdestoquehoje.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdestoquehoje.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoquehoje.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoquehoje.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdestoquehoje.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoquehoje.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoquehoje.Caption = "Qtd Estoque Hoje"
        Me.colqtdestoquehoje.DisplayFormat.FormatString = "n0"
        Me.colqtdestoquehoje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdestoquehoje.FieldName = "qtdestoquehoje"
        Me.colqtdestoquehoje.Name = "colqtdestoquehoje"
        Me.colqtdestoquehoje.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdestoquehoje", "{0:n0}")})
        Me.colqtdestoquehoje.Visible = True
        Me.colqtdestoquehoje.VisibleIndex = 16
        Me.colqtdestoquehoje.Width = 20
        '
        'colcustoestoquehoje
        '
        Me.colcustoestoquehoje.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colcustoestoquehoje.AppearanceCell.Options.HighPriority = True
        Me.colcustoestoquehoje.AppearanceCell.Options.UseBackColor = True
        Me.colcustoestoquehoje.AppearanceCell.Options.UseTextOptions = True
        Me.colcustoestoquehoje.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoquehoje.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoquehoje.AppearanceHeader.Options.UseTextOptions = True
        Me.colcustoestoquehoje.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcustoestoquehoje.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcustoestoquehoje.Caption = "Custo Estoque Hoje"
        Me.colcustoestoquehoje.DisplayFormat.FormatString = "n0"
        Me.colcustoestoquehoje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcustoestoquehoje.FieldName = "custoestoquehoje"
        Me.colcustoestoquehoje.Name = "colcustoestoquehoje"
        Me.colcustoestoquehoje.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custoestoquehoje", "{0:n0}")})
        Me.colcustoestoquehoje.Visible = True
        Me.colcustoestoquehoje.VisibleIndex = 17
        Me.colcustoestoquehoje.Width = 20
        '
        'colehojevenda
        '
        Me.colehojevenda.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colehojevenda.AppearanceCell.Options.HighPriority = True
        Me.colehojevenda.AppearanceCell.Options.UseBackColor = True
        Me.colehojevenda.AppearanceCell.Options.UseTextOptions = True
        Me.colehojevenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colehojevenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colehojevenda.AppearanceHeader.Options.UseTextOptions = True
        Me.colehojevenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colehojevenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colehojevenda.Caption = "Valor Estoque Hoje"
        Me.colehojevenda.DisplayFormat.FormatString = "n0"
        Me.colehojevenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colehojevenda.FieldName = "ehojevenda"
        Me.colehojevenda.Name = "colehojevenda"
        Me.colehojevenda.OptionsColumn.AllowEdit = False
        Me.colehojevenda.OptionsColumn.AllowFocus = False
        Me.colehojevenda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ehojevenda", "{0:n0}")})
        Me.colehojevenda.Visible = True
        Me.colehojevenda.VisibleIndex = 18
        Me.colehojevenda.Width = 20
        '
        'coleatualvenda
        '
        Me.coleatualvenda.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coleatualvenda.AppearanceCell.Options.HighPriority = True
        Me.coleatualvenda.AppearanceCell.Options.UseBackColor = True
        Me.coleatualvenda.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualvenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualvenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualvenda.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualvenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualvenda.Caption = "Valor Estoque Atual"
        Me.coleatualvenda.DisplayFormat.FormatString = "n0"
        Me.coleatualvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualvenda.FieldName = "eatualvenda"
        Me.coleatualvenda.Name = "coleatualvenda"
        Me.coleatualvenda.OptionsColumn.AllowEdit = False
        Me.coleatualvenda.OptionsColumn.AllowFocus = False
        Me.coleatualvenda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualvenda", "{0:n0}")})
        Me.coleatualvenda.Visible = True
        Me.coleatualvenda.VisibleIndex = 19
        Me.coleatualvenda.Width = 20
        '
        'coleanteriorvenda
        '
        Me.coleanteriorvenda.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coleanteriorvenda.AppearanceCell.Options.HighPriority = True
        Me.coleanteriorvenda.AppearanceCell.Options.UseBackColor = True
        Me.coleanteriorvenda.AppearanceCell.Options.UseTextOptions = True
        Me.coleanteriorvenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorvenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorvenda.AppearanceHeader.Options.UseTextOptions = True
        Me.coleanteriorvenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorvenda.Caption = "Valor Estoque Anterior"
        Me.coleanteriorvenda.DisplayFormat.FormatString = "n0"
        Me.coleanteriorvenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleanteriorvenda.FieldName = "eanteriorvenda"
        Me.coleanteriorvenda.Name = "coleanteriorvenda"
        Me.coleanteriorvenda.OptionsColumn.AllowEdit = False
        Me.coleanteriorvenda.OptionsColumn.AllowFocus = False
        Me.coleanteriorvenda.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorvenda", "{0:n0}")})
        Me.coleanteriorvenda.Visible = True
        Me.coleanteriorvenda.VisibleIndex = 20
        Me.coleanteriorvenda.Width = 20
        '
        'colqtdestoqueanterior
        '
        Me.colqtdestoqueanterior.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colqtdestoqueanterior.AppearanceCell.Options.HighPriority = True
        Me.colqtdestoqueanterior.AppearanceCell.Options.UseBackColor = True
        Me.colqtdestoqueanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdestoqueanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoqueanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoqueanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdestoqueanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoqueanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoqueanterior.Caption = "Qtd Estoque Anterior"
        Me.colqtdestoqueanterior.DisplayFormat.FormatString = "n0"
        Me.colqtdestoqueanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdestoqueanterior.FieldName = "qtdestoqueanterior"
        Me.colqtdestoqueanterior.Name = "colqtdestoqueanterior"
        Me.colqtdestoqueanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdestoqueanterior", "{0:n0}")})
        Me.colqtdestoqueanterior.Visible = True
        Me.colqtdestoqueanterior.VisibleIndex = 21
        Me.colqtdestoqueanterior.Width = 20
        '
        'colqtdestoqueatual
        '
        Me.colqtdestoqueatual.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colqtdestoqueatual.AppearanceCell.Options.HighPriority = True
        Me.colqtdestoqueatual.AppearanceCell.Options.UseBackColor = True
        Me.colqtdestoqueatual.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdestoqueatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoqueatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoqueatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdestoqueatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdestoqueatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdestoqueatual.Caption = "Qtd Estoque Atual"
        Me.colqtdestoqueatual.DisplayFormat.FormatString = "n0"
        Me.colqtdestoqueatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdestoqueatual.FieldName = "qtdestoqueatual"
        Me.colqtdestoqueatual.Name = "colqtdestoqueatual"
        Me.colqtdestoqueatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdestoqueatual", "{0:n0}")})
        Me.colqtdestoqueatual.Visible = True
        Me.colqtdestoqueatual.VisibleIndex = 22
        Me.colqtdestoqueatual.Width = 20
        '
        'coldif4
        '
        Me.coldif4.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.coldif4.AppearanceCell.Options.HighPriority = True
        Me.coldif4.AppearanceCell.Options.UseBackColor = True
        Me.coldif4.AppearanceCell.Options.UseTextOptions = True
        Me.coldif4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif4.AppearanceHeader.Options.UseTextOptions = True
        Me.coldif4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldif4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldif4.Caption = "Diferença Qtd Estoque"
        Me.coldif4.DisplayFormat.FormatString = "n0"
        Me.coldif4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldif4.FieldName = "dif4"
        Me.coldif4.Name = "coldif4"
        Me.coldif4.OptionsColumn.AllowEdit = False
        Me.coldif4.OptionsColumn.AllowFocus = False
        Me.coldif4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "dif4", "{0:n0}")})
        Me.coldif4.Visible = True
        Me.coldif4.VisibleIndex = 23
        Me.coldif4.Width = 20
        '
        'colpedanterior
        '
        Me.colpedanterior.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedanterior.AppearanceCell.Options.HighPriority = True
        Me.colpedanterior.AppearanceCell.Options.UseBackColor = True
        Me.colpedanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colpedanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedanterior.Caption = "Pedidos Anterior"
        Me.colpedanterior.DisplayFormat.FormatString = "n0"
        Me.colpedanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedanterior.FieldName = "pedanterior"
        Me.colpedanterior.Name = "colpedanterior"
        Me.colpedanterior.OptionsColumn.AllowEdit = False
        Me.colpedanterior.OptionsColumn.AllowFocus = False
        Me.colpedanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedanterior", "{0:n0}")})
        Me.colpedanterior.Visible = True
        Me.colpedanterior.VisibleIndex = 24
        Me.colpedanterior.Width = 20
        '
        'colpedatual
        '
        Me.colpedatual.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedatual.AppearanceCell.Options.HighPriority = True
        Me.colpedatual.AppearanceCell.Options.UseBackColor = True
        Me.colpedatual.AppearanceCell.Options.UseTextOptions = True
        Me.colpedatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedatual.Caption = "Pedidos Atual"
        Me.colpedatual.DisplayFormat.FormatString = "n0"
        Me.colpedatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedatual.FieldName = "pedatual"
        Me.colpedatual.Name = "colpedatual"
        Me.colpedatual.OptionsColumn.AllowEdit = False
        Me.colpedatual.OptionsColumn.AllowFocus = False
        Me.colpedatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedatual", "{0:n0}")})
        Me.colpedatual.Visible = True
        Me.colpedatual.VisibleIndex = 25
        Me.colpedatual.Width = 20
        '
        'colpedposterior
        '
        Me.colpedposterior.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedposterior.AppearanceCell.Options.HighPriority = True
        Me.colpedposterior.AppearanceCell.Options.UseBackColor = True
        Me.colpedposterior.AppearanceCell.Options.UseTextOptions = True
        Me.colpedposterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedposterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedposterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedposterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedposterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedposterior.Caption = "Pedidos Posterior"
        Me.colpedposterior.DisplayFormat.FormatString = "n0"
        Me.colpedposterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedposterior.FieldName = "pedposterior"
        Me.colpedposterior.Name = "colpedposterior"
        Me.colpedposterior.OptionsColumn.AllowEdit = False
        Me.colpedposterior.OptionsColumn.AllowFocus = False
        Me.colpedposterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedposterior", "{0:n0}")})
        Me.colpedposterior.Visible = True
        Me.colpedposterior.VisibleIndex = 26
        Me.colpedposterior.Width = 20
        '
        'colpfuturo
        '
        Me.colpfuturo.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpfuturo.AppearanceCell.Options.HighPriority = True
        Me.colpfuturo.AppearanceCell.Options.UseBackColor = True
        Me.colpfuturo.AppearanceCell.Options.UseTextOptions = True
        Me.colpfuturo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpfuturo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpfuturo.AppearanceHeader.Options.UseTextOptions = True
        Me.colpfuturo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpfuturo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpfuturo.Caption = "Pedidos Futuro"
        Me.colpfuturo.DisplayFormat.FormatString = "n0"
        Me.colpfuturo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpfuturo.FieldName = "pedfuturo"
        Me.colpfuturo.Name = "colpfuturo"
        Me.colpfuturo.OptionsColumn.AllowEdit = False
        Me.colpfuturo.OptionsColumn.AllowFocus = False
        Me.colpfuturo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedfuturo", "{0:n0}")})
        Me.colpfuturo.Visible = True
        Me.colpfuturo.VisibleIndex = 27
        Me.colpfuturo.Width = 20
        '
        'colpedtotal
        '
        Me.colpedtotal.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedtotal.AppearanceCell.Options.HighPriority = True
        Me.colpedtotal.AppearanceCell.Options.UseBackColor = True
        Me.colpedtotal.AppearanceCell.Options.UseTextOptions = True
        Me.colpedtotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedtotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedtotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedtotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedtotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedtotal.Caption = "Total Pedidos"
        Me.colpedtotal.DisplayFormat.FormatString = "n0"
        Me.colpedtotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedtotal.FieldName = "pedtotal"
        Me.colpedtotal.Name = "colpedtotal"
        Me.colpedtotal.OptionsColumn.AllowEdit = False
        Me.colpedtotal.OptionsColumn.AllowFocus = False
        Me.colpedtotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedtotal", "{0:n0}")})
        Me.colpedtotal.Visible = True
        Me.colpedtotal.VisibleIndex = 28
        Me.colpedtotal.Width = 22
        '
        'colpedanteriorqtd
        '
        Me.colpedanteriorqtd.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedanteriorqtd.AppearanceCell.Options.HighPriority = True
        Me.colpedanteriorqtd.AppearanceCell.Options.UseBackColor = True
        Me.colpedanteriorqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedanteriorqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedanteriorqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedanteriorqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedanteriorqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedanteriorqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedanteriorqtd.Caption = "Pedidos Qtd Anterior"
        Me.colpedanteriorqtd.DisplayFormat.FormatString = "n0"
        Me.colpedanteriorqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedanteriorqtd.FieldName = "pedanteriorqtd"
        Me.colpedanteriorqtd.Name = "colpedanteriorqtd"
        Me.colpedanteriorqtd.OptionsColumn.AllowEdit = False
        Me.colpedanteriorqtd.OptionsColumn.AllowFocus = False
        Me.colpedanteriorqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedanteriorqtd", "{0:n0}")})
        Me.colpedanteriorqtd.Visible = True
        Me.colpedanteriorqtd.VisibleIndex = 29
        Me.colpedanteriorqtd.Width = 23
        '
        'colpedatualqtd
        '
        Me.colpedatualqtd.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedatualqtd.AppearanceCell.Options.HighPriority = True
        Me.colpedatualqtd.AppearanceCell.Options.UseBackColor = True
        Me.colpedatualqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedatualqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedatualqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedatualqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedatualqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedatualqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedatualqtd.Caption = "Pedidos Qtd Atual"
        Me.colpedatualqtd.DisplayFormat.FormatString = "n0"
        Me.colpedatualqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedatualqtd.FieldName = "pedatualqtd"
        Me.colpedatualqtd.Name = "colpedatualqtd"
        Me.colpedatualqtd.OptionsColumn.AllowEdit = False
        Me.colpedatualqtd.OptionsColumn.AllowFocus = False
        Me.colpedatualqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedatualqtd", "{0:n0}")})
        Me.colpedatualqtd.Visible = True
        Me.colpedatualqtd.VisibleIndex = 30
        Me.colpedatualqtd.Width = 24
        '
        'colpedposteriorqtd
        '
        Me.colpedposteriorqtd.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedposteriorqtd.AppearanceCell.Options.HighPriority = True
        Me.colpedposteriorqtd.AppearanceCell.Options.UseBackColor = True
        Me.colpedposteriorqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedposteriorqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedposteriorqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedposteriorqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedposteriorqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedposteriorqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedposteriorqtd.Caption = "Pedidos Qtd Posterior"
        Me.colpedposteriorqtd.DisplayFormat.FormatString = "n0"
        Me.colpedposteriorqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedposteriorqtd.FieldName = "pedposteriorqtd"
        Me.colpedposteriorqtd.Name = "colpedposteriorqtd"
        Me.colpedposteriorqtd.OptionsColumn.AllowEdit = False
        Me.colpedposteriorqtd.OptionsColumn.AllowFocus = False
        Me.colpedposteriorqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedposteriorqtd", "{0:n0}")})
        Me.colpedposteriorqtd.Visible = True
        Me.colpedposteriorqtd.VisibleIndex = 31
        Me.colpedposteriorqtd.Width = 25
        '
        'colpedfuturoqtd
        '
        Me.colpedfuturoqtd.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedfuturoqtd.AppearanceCell.Options.HighPriority = True
        Me.colpedfuturoqtd.AppearanceCell.Options.UseBackColor = True
        Me.colpedfuturoqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedfuturoqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedfuturoqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedfuturoqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedfuturoqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedfuturoqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedfuturoqtd.Caption = "Pedidos Qtd Futuro"
        Me.colpedfuturoqtd.DisplayFormat.FormatString = "n0"
        Me.colpedfuturoqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedfuturoqtd.FieldName = "pedfuturoqtd"
        Me.colpedfuturoqtd.Name = "colpedfuturoqtd"
        Me.colpedfuturoqtd.OptionsColumn.AllowEdit = False
        Me.colpedfuturoqtd.OptionsColumn.AllowFocus = False
        Me.colpedfuturoqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedfuturoqtd", "{0:n0}")})
        Me.colpedfuturoqtd.Visible = True
        Me.colpedfuturoqtd.VisibleIndex = 32
        Me.colpedfuturoqtd.Width = 26
        '
        'colpedtotalqtd
        '
        Me.colpedtotalqtd.AppearanceCell.BackColor = System.Drawing.Color.GhostWhite
        Me.colpedtotalqtd.AppearanceCell.Options.HighPriority = True
        Me.colpedtotalqtd.AppearanceCell.Options.UseBackColor = True
        Me.colpedtotalqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedtotalqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedtotalqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedtotalqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedtotalqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedtotalqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedtotalqtd.Caption = "Total Qtd Pedidos"
        Me.colpedtotalqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedtotalqtd.FieldName = "pedtotalqtd"
        Me.colpedtotalqtd.Name = "colpedtotalqtd"
        Me.colpedtotalqtd.OptionsColumn.AllowEdit = False
        Me.colpedtotalqtd.OptionsColumn.AllowFocus = False
        Me.colpedtotalqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedtotalqtd", "{0:n0}")})
        Me.colpedtotalqtd.Visible = True
        Me.colpedtotalqtd.VisibleIndex = 33
        Me.colpedtotalqtd.Width = 39
        '
        'colpant1
        '
        Me.colpant1.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colpant1.AppearanceCell.Options.HighPriority = True
        Me.colpant1.AppearanceCell.Options.UseBackColor = True
        Me.colpant1.AppearanceCell.Options.UseTextOptions = True
        Me.colpant1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpant1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpant1.AppearanceHeader.Options.UseTextOptions = True
        Me.colpant1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpant1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpant1.Caption = "% Margem Vendas Anterior"
        Me.colpant1.DisplayFormat.FormatString = "n2"
        Me.colpant1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpant1.FieldName = "pant1"
        Me.colpant1.Name = "colpant1"
        Me.colpant1.OptionsColumn.AllowEdit = False
        Me.colpant1.OptionsColumn.AllowFocus = False
        Me.colpant1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "pant1", "{0:n2}", "1")})
        Me.colpant1.Tag = "1"
        Me.colpant1.Visible = True
        Me.colpant1.VisibleIndex = 1
        Me.colpant1.Width = 20
        '
        'colpatu1
        '
        Me.colpatu1.AppearanceCell.BackColor = System.Drawing.Color.Linen
        Me.colpatu1.AppearanceCell.Options.HighPriority = True
        Me.colpatu1.AppearanceCell.Options.UseBackColor = True
        Me.colpatu1.AppearanceCell.Options.UseTextOptions = True
        Me.colpatu1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpatu1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpatu1.AppearanceHeader.Options.UseTextOptions = True
        Me.colpatu1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpatu1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpatu1.Caption = "% Margem Vendas Atual"
        Me.colpatu1.DisplayFormat.FormatString = "n2"
        Me.colpatu1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpatu1.FieldName = "patu1"
        Me.colpatu1.Name = "colpatu1"
        Me.colpatu1.OptionsColumn.AllowEdit = False
        Me.colpatu1.OptionsColumn.AllowFocus = False
        Me.colpatu1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "patu1", "{0:n2}", "2")})
        Me.colpatu1.Tag = "2"
        Me.colpatu1.Visible = True
        Me.colpatu1.VisibleIndex = 2
        Me.colpatu1.Width = 20
        '
        'colpant2
        '
        Me.colpant2.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colpant2.AppearanceCell.Options.HighPriority = True
        Me.colpant2.AppearanceCell.Options.UseBackColor = True
        Me.colpant2.AppearanceCell.Options.UseTextOptions = True
        Me.colpant2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpant2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpant2.AppearanceHeader.Options.UseTextOptions = True
        Me.colpant2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpant2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpant2.Caption = "% Margem Estoque Anterior"
        Me.colpant2.DisplayFormat.FormatString = "n2"
        Me.colpant2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpant2.FieldName = "pant2"
        Me.colpant2.Name = "colpant2"
        Me.colpant2.OptionsColumn.AllowEdit = False
        Me.colpant2.OptionsColumn.AllowFocus = False
        Me.colpant2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "pant2", "{0:n2}", "5")})
        Me.colpant2.Tag = "5"
        Me.colpant2.Visible = True
        Me.colpant2.VisibleIndex = 14
        Me.colpant2.Width = 20
        '
        'colpatu2
        '
        Me.colpatu2.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.colpatu2.AppearanceCell.Options.HighPriority = True
        Me.colpatu2.AppearanceCell.Options.UseBackColor = True
        Me.colpatu2.AppearanceCell.Options.UseTextOptions = True
        Me.colpatu2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpatu2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpatu2.AppearanceHeader.Options.UseTextOptions = True
        Me.colpatu2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpatu2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpatu2.Caption = "% Margem Estoque Atual"
        Me.colpatu2.DisplayFormat.FormatString = "n2"
        Me.colpatu2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpatu2.FieldName = "patu2"
        Me.colpatu2.Name = "colpatu2"
        Me.colpatu2.OptionsColumn.AllowEdit = False
        Me.colpatu2.OptionsColumn.AllowFocus = False
        Me.colpatu2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "patu2", "{0:n2}", "6")})
        Me.colpatu2.Tag = "6"
        Me.colpatu2.Visible = True
        Me.colpatu2.VisibleIndex = 15
        Me.colpatu2.Width = 20
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(82, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Imprimir"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.cmdUsuario)
        Me.GroupControl8.Controls.Add(Me.cmdQtd)
        Me.GroupControl8.Controls.Add(Me.cmdValor)
        Me.GroupControl8.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Salvar", True, ButtonsPanelControl1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl8.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl8.Location = New System.Drawing.Point(2, 555)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(204, 71)
        Me.GroupControl8.TabIndex = 6
        Me.GroupControl8.Text = "Tipo de Layout"
        '
        'cmdUsuario
        '
        Me.cmdUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUsuario.Appearance.Options.UseFont = True
        Me.cmdUsuario.Appearance.Options.UseTextOptions = True
        Me.cmdUsuario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdUsuario.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdUsuario.Location = New System.Drawing.Point(142, 22)
        Me.cmdUsuario.Name = "cmdUsuario"
        Me.cmdUsuario.Size = New System.Drawing.Size(60, 47)
        Me.cmdUsuario.TabIndex = 2
        Me.cmdUsuario.Text = "Usuário"
        '
        'cmdQtd
        '
        Me.cmdQtd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQtd.Appearance.Options.UseFont = True
        Me.cmdQtd.Appearance.Options.UseTextOptions = True
        Me.cmdQtd.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdQtd.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdQtd.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdQtd.Location = New System.Drawing.Point(62, 22)
        Me.cmdQtd.Name = "cmdQtd"
        Me.cmdQtd.Size = New System.Drawing.Size(80, 47)
        Me.cmdQtd.TabIndex = 1
        Me.cmdQtd.Text = "Quantidade"
        '
        'cmdValor
        '
        Me.cmdValor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdValor.Appearance.Options.UseFont = True
        Me.cmdValor.Appearance.Options.UseTextOptions = True
        Me.cmdValor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValor.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdValor.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdValor.Location = New System.Drawing.Point(2, 22)
        Me.cmdValor.Name = "cmdValor"
        Me.cmdValor.Size = New System.Drawing.Size(60, 47)
        Me.cmdValor.TabIndex = 0
        Me.cmdValor.Text = "Valor"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.cmbLoja)
        Me.GroupControl9.Controls.Add(Me.optLoja)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 134)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 87)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Loja"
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
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLoja.Properties.Appearance.Options.UseFont = True
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        Me.optLoja.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dtInicio)
        Me.GroupControl1.Controls.Add(Me.dtFinal)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 68)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 66)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Período Atual"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "DE:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(104, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "ATÉ:"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 38)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 19
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(104, 38)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 20
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.dtFinalCompara)
        Me.GroupControl2.Controls.Add(Me.dtInicioCompara)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 66)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Período Anterior"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "DE:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(104, 26)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "ATÉ:"
        '
        'dtFinalCompara
        '
        Me.dtFinalCompara.EditValue = Nothing
        Me.dtFinalCompara.Location = New System.Drawing.Point(104, 38)
        Me.dtFinalCompara.Name = "dtFinalCompara"
        Me.dtFinalCompara.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalCompara.Properties.Appearance.Options.UseFont = True
        Me.dtFinalCompara.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCompara.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalCompara.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinalCompara.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinalCompara.Size = New System.Drawing.Size(95, 24)
        Me.dtFinalCompara.TabIndex = 16
        '
        'dtInicioCompara
        '
        Me.dtInicioCompara.EditValue = Nothing
        Me.dtInicioCompara.Location = New System.Drawing.Point(5, 38)
        Me.dtInicioCompara.Name = "dtInicioCompara"
        Me.dtInicioCompara.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioCompara.Properties.Appearance.Options.UseFont = True
        Me.dtInicioCompara.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCompara.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioCompara.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicioCompara.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicioCompara.Size = New System.Drawing.Size(95, 24)
        Me.dtInicioCompara.TabIndex = 15
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Sair"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 8
        Me.NavBarControl2.Text = "NavBarControl2"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 630
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        Me.NavBarGroup1.NavigationPaneVisible = False
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl8)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(208, 628)
        Me.PanelControl1.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 285)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl3.TabIndex = 10
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 221)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl2.TabIndex = 9
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 58)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(193, 24)
        Me.cmbLoja.TabIndex = 6
        '
        'frmEvroviaGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmEvroviaGrupo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Demonstrativo Grupo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvroviaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dtFinalCompara.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalCompara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCompara.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioCompara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
