<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagamentosLoja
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPagamentosLoja))
		Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
		Me.CaixadetalhadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsCaixa = New LordaNor.dsCaixa()
		Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
		Me.LojaresumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsCadastros = New LordaNor.dsCadastros()
		Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colcod_grupo = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
		Me.VendapagtogrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsVenda = New LordaNor.dsVenda()
		Me.colcod_pagto = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
		Me.VendapagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.colcod_movimento = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
		Me.VendamovimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.coltotal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
		Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
		Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
		Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
		Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
		Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
		Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
		Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
		Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
		Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
		Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
		Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
		Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
		Me.fraMesAnoPeriodo = New DevExpress.XtraEditors.GroupControl()
		Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
		Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
		Me.VendatipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
		Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
		Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
		Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
		Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CaixadetalhadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VendamovimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl4.SuspendLayout()
		CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraLayout.SuspendLayout()
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl1.SuspendLayout()
		CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraMesAnoPeriodo.SuspendLayout()
		CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl2.SuspendLayout()
		CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.VendatipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.NavBarControl2.SuspendLayout()
		Me.NavBarGroupControlContainer1.SuspendLayout()
		CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl17.SuspendLayout()
		CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl18.SuspendLayout()
		Me.SuspendLayout()
		'
		'GridControl1
		'
		Me.GridControl1.DataSource = Me.CaixadetalhadoBindingSource
		Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GridControl1.Location = New System.Drawing.Point(333, 0)
		Me.GridControl1.MainView = Me.GridView1
		Me.GridControl1.Name = "GridControl1"
		Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit1})
		Me.GridControl1.Size = New System.Drawing.Size(651, 661)
		Me.GridControl1.TabIndex = 23
		Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
		'
		'CaixadetalhadoBindingSource
		'
		Me.CaixadetalhadoBindingSource.DataMember = "caixa_detalhado"
		Me.CaixadetalhadoBindingSource.DataSource = Me.DsCaixa
		'
		'DsCaixa
		'
		Me.DsCaixa.DataSetName = "dsCaixa"
		Me.DsCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GridView1
		'
		Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
		Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
		Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
		Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
		Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
		Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
		Me.GridView1.Appearance.GroupRow.Options.UseFont = True
		Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
		Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
		Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
		Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
		Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
		Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.GridView1.ColumnPanelRowHeight = 40
		Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.colcod_grupo, Me.colcod_pagto, Me.colcod_movimento, Me.coltotal, Me.colobs})
		Me.GridView1.GridControl = Me.GridControl1
		Me.GridView1.GroupRowHeight = 28
		Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", Me.coltotal, "{0:n2}")})
		Me.GridView1.Name = "GridView1"
		Me.GridView1.OptionsPrint.PrintFooter = False
		Me.GridView1.OptionsSelection.MultiSelect = True
		Me.GridView1.OptionsView.ShowFooter = True
		Me.GridView1.RowHeight = 0
		'
		'GridColumn2
		'
		Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.GridColumn2.AppearanceCell.Options.UseFont = True
		Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.GridColumn2.Caption = "Loja"
		Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit1
		Me.GridColumn2.FieldName = "cod_loja"
		Me.GridColumn2.Name = "GridColumn2"
		Me.GridColumn2.OptionsColumn.AllowEdit = False
		Me.GridColumn2.OptionsColumn.AllowFocus = False
		Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.GridColumn2.Visible = True
		Me.GridColumn2.VisibleIndex = 0
		Me.GridColumn2.Width = 134
		'
		'RepositoryItemLookUpEdit1
		'
		Me.RepositoryItemLookUpEdit1.AutoHeight = False
		Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaresumoBindingSource
		Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
		Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
		Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
		'GridColumn1
		'
		Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.GridColumn1.AppearanceCell.Options.UseFont = True
		Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GridColumn1.AppearanceHeader.Options.UseFont = True
		Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.GridColumn1.Caption = "Data"
		Me.GridColumn1.DisplayFormat.FormatString = "d"
		Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.GridColumn1.FieldName = "data"
		Me.GridColumn1.Name = "GridColumn1"
		Me.GridColumn1.OptionsColumn.AllowEdit = False
		Me.GridColumn1.OptionsColumn.AllowFocus = False
		Me.GridColumn1.Visible = True
		Me.GridColumn1.VisibleIndex = 1
		'
		'colcod_grupo
		'
		Me.colcod_grupo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.colcod_grupo.AppearanceCell.Options.UseFont = True
		Me.colcod_grupo.AppearanceCell.Options.UseTextOptions = True
		Me.colcod_grupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_grupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_grupo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.colcod_grupo.AppearanceHeader.Options.UseFont = True
		Me.colcod_grupo.AppearanceHeader.Options.UseTextOptions = True
		Me.colcod_grupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_grupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_grupo.Caption = "Grupo de Pagamento"
		Me.colcod_grupo.ColumnEdit = Me.RepositoryItemLookUpEdit2
		Me.colcod_grupo.FieldName = "cod_grupo"
		Me.colcod_grupo.Name = "colcod_grupo"
		Me.colcod_grupo.OptionsColumn.AllowEdit = False
		Me.colcod_grupo.OptionsColumn.AllowFocus = False
		Me.colcod_grupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colcod_grupo.Visible = True
		Me.colcod_grupo.VisibleIndex = 2
		Me.colcod_grupo.Width = 147
		'
		'RepositoryItemLookUpEdit2
		'
		Me.RepositoryItemLookUpEdit2.AutoHeight = False
		Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo de Pagamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.RepositoryItemLookUpEdit2.DataSource = Me.VendapagtogrupoBindingSource
		Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
		Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
		Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
		'
		'VendapagtogrupoBindingSource
		'
		Me.VendapagtogrupoBindingSource.DataMember = "venda_pagtogrupo"
		Me.VendapagtogrupoBindingSource.DataSource = Me.DsVenda
		'
		'DsVenda
		'
		Me.DsVenda.DataSetName = "dsVenda"
		Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'colcod_pagto
		'
		Me.colcod_pagto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.colcod_pagto.AppearanceCell.Options.UseFont = True
		Me.colcod_pagto.AppearanceCell.Options.UseTextOptions = True
		Me.colcod_pagto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_pagto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_pagto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.colcod_pagto.AppearanceHeader.Options.UseFont = True
		Me.colcod_pagto.AppearanceHeader.Options.UseTextOptions = True
		Me.colcod_pagto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_pagto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_pagto.Caption = "Tipo de Pagamento"
		Me.colcod_pagto.ColumnEdit = Me.RepositoryItemLookUpEdit3
		Me.colcod_pagto.FieldName = "cod_pagto"
		Me.colcod_pagto.Name = "colcod_pagto"
		Me.colcod_pagto.OptionsColumn.AllowEdit = False
		Me.colcod_pagto.OptionsColumn.AllowFocus = False
		Me.colcod_pagto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colcod_pagto.Visible = True
		Me.colcod_pagto.VisibleIndex = 3
		Me.colcod_pagto.Width = 121
		'
		'RepositoryItemLookUpEdit3
		'
		Me.RepositoryItemLookUpEdit3.AutoHeight = False
		Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Pagamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.RepositoryItemLookUpEdit3.DataSource = Me.VendapagtoBindingSource
		Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
		Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
		Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
		'
		'VendapagtoBindingSource
		'
		Me.VendapagtoBindingSource.DataMember = "venda_pagto"
		Me.VendapagtoBindingSource.DataSource = Me.DsVenda
		'
		'colcod_movimento
		'
		Me.colcod_movimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.colcod_movimento.AppearanceCell.Options.UseFont = True
		Me.colcod_movimento.AppearanceCell.Options.UseTextOptions = True
		Me.colcod_movimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_movimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_movimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.colcod_movimento.AppearanceHeader.Options.UseFont = True
		Me.colcod_movimento.AppearanceHeader.Options.UseTextOptions = True
		Me.colcod_movimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colcod_movimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colcod_movimento.Caption = "Tipo de Movimento"
		Me.colcod_movimento.ColumnEdit = Me.RepositoryItemLookUpEdit4
		Me.colcod_movimento.FieldName = "cod_movimento"
		Me.colcod_movimento.Name = "colcod_movimento"
		Me.colcod_movimento.OptionsColumn.AllowEdit = False
		Me.colcod_movimento.OptionsColumn.AllowFocus = False
		Me.colcod_movimento.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colcod_movimento.Visible = True
		Me.colcod_movimento.VisibleIndex = 4
		Me.colcod_movimento.Width = 114
		'
		'RepositoryItemLookUpEdit4
		'
		Me.RepositoryItemLookUpEdit4.AutoHeight = False
		Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Movimento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.RepositoryItemLookUpEdit4.DataSource = Me.VendamovimentoBindingSource
		Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
		Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
		Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
		'
		'VendamovimentoBindingSource
		'
		Me.VendamovimentoBindingSource.DataMember = "venda_movimento"
		Me.VendamovimentoBindingSource.DataSource = Me.DsVenda
		'
		'coltotal
		'
		Me.coltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.coltotal.AppearanceCell.Options.UseFont = True
		Me.coltotal.AppearanceCell.Options.UseTextOptions = True
		Me.coltotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.coltotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.coltotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.coltotal.AppearanceHeader.Options.UseFont = True
		Me.coltotal.AppearanceHeader.Options.UseTextOptions = True
		Me.coltotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.coltotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.coltotal.Caption = "Valor"
		Me.coltotal.DisplayFormat.FormatString = "n2"
		Me.coltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.coltotal.FieldName = "total"
		Me.coltotal.Name = "coltotal"
		Me.coltotal.OptionsColumn.AllowEdit = False
		Me.coltotal.OptionsColumn.AllowFocus = False
		Me.coltotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", "{0:n2}")})
		Me.coltotal.Visible = True
		Me.coltotal.VisibleIndex = 5
		Me.coltotal.Width = 69
		'
		'colobs
		'
		Me.colobs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
		Me.colobs.AppearanceCell.Options.UseFont = True
		Me.colobs.AppearanceCell.Options.UseTextOptions = True
		Me.colobs.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colobs.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colobs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.colobs.AppearanceHeader.Options.UseFont = True
		Me.colobs.AppearanceHeader.Options.UseTextOptions = True
		Me.colobs.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
		Me.colobs.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.colobs.Caption = "Referente"
		Me.colobs.FieldName = "obs"
		Me.colobs.Name = "colobs"
		Me.colobs.OptionsColumn.AllowEdit = False
		Me.colobs.OptionsColumn.AllowFocus = False
		Me.colobs.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colobs.Visible = True
		Me.colobs.VisibleIndex = 6
		Me.colobs.Width = 181
		'
		'PanelControl4
		'
		Me.PanelControl4.Controls.Add(Me.NavBarControl1)
		Me.PanelControl4.Controls.Add(Me.fraLayout)
		Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
		Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
		Me.PanelControl4.Name = "PanelControl4"
		Me.PanelControl4.Size = New System.Drawing.Size(125, 661)
		Me.PanelControl4.TabIndex = 22
		'
		'NavBarControl1
		'
		Me.NavBarControl1.ActiveGroup = Me.navPrincipal
		Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
		Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.NavBarItem1})
		Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
		Me.NavBarControl1.Name = "NavBarControl1"
		Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
		Me.NavBarControl1.Size = New System.Drawing.Size(121, 583)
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
		Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
		Me.navPrincipal.Name = "navPrincipal"
		'
		'navImprimir
		'
		Me.navImprimir.Appearance.Options.UseTextOptions = True
		Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.navImprimir.Caption = "Imprimir Listagem"
		Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.navImprimir.Name = "navImprimir"
		'
		'NavBarItem1
		'
		Me.NavBarItem1.Appearance.Options.UseTextOptions = True
		Me.NavBarItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.NavBarItem1.Caption = "Editar"
		Me.NavBarItem1.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.NavBarItem1.Name = "NavBarItem1"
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
		Me.fraLayout.TabIndex = 16
		Me.fraLayout.Text = "Layout"
		'
		'cmdExcluirLayout
		'
		Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
		Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
		Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
		Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
		Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
		Me.cmdExcluirLayout.TabIndex = 1
		'
		'cmdSalvarLayout
		'
		Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
		Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
		Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
		Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
		Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
		Me.cmdSalvarLayout.TabIndex = 0
		'
		'SimpleButton5
		'
		Me.SimpleButton5.Appearance.Options.UseTextOptions = True
		Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
		Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
		Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
		Me.SimpleButton5.Name = "SimpleButton5"
		Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
		Me.SimpleButton5.TabIndex = 16
		Me.SimpleButton5.Text = "Filtrar"
		'
		'GroupControl1
		'
		Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl1.AppearanceCaption.Options.UseFont = True
		Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl1.Controls.Add(Me.optLoja)
		Me.GroupControl1.Controls.Add(Me.LookUpEdit2)
		Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupControl1.Location = New System.Drawing.Point(2, 124)
		Me.GroupControl1.Name = "GroupControl1"
		Me.GroupControl1.Size = New System.Drawing.Size(204, 87)
		Me.GroupControl1.TabIndex = 18
		Me.GroupControl1.Text = "Loja"
		'
		'optLoja
		'
		Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
		Me.optLoja.Location = New System.Drawing.Point(2, 22)
		Me.optLoja.Name = "optLoja"
		Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
		Me.optLoja.Size = New System.Drawing.Size(200, 32)
		Me.optLoja.TabIndex = 2
		'
		'LookUpEdit2
		'
		Me.LookUpEdit2.Location = New System.Drawing.Point(5, 58)
		Me.LookUpEdit2.Name = "LookUpEdit2"
		Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
		Me.LookUpEdit2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit2.Properties.AppearanceDropDown.Options.UseFont = True
		Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.LookUpEdit2.Properties.DataSource = Me.LojaresumoBindingSource
		Me.LookUpEdit2.Properties.DisplayMember = "fantasia"
		Me.LookUpEdit2.Properties.DropDownRows = 15
		Me.LookUpEdit2.Properties.ValueMember = "codigo"
		Me.LookUpEdit2.Size = New System.Drawing.Size(194, 24)
		Me.LookUpEdit2.TabIndex = 0
		'
		'fraMesAnoPeriodo
		'
		Me.fraMesAnoPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMesAnoPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseFont = True
		Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseForeColor = True
		Me.fraMesAnoPeriodo.Controls.Add(Me.dtInicio)
		Me.fraMesAnoPeriodo.Controls.Add(Me.LabelControl1)
		Me.fraMesAnoPeriodo.Controls.Add(Me.dtFinal)
		Me.fraMesAnoPeriodo.Controls.Add(Me.LabelControl2)
		Me.fraMesAnoPeriodo.Dock = System.Windows.Forms.DockStyle.Top
		Me.fraMesAnoPeriodo.Location = New System.Drawing.Point(2, 57)
		Me.fraMesAnoPeriodo.Name = "fraMesAnoPeriodo"
		Me.fraMesAnoPeriodo.Size = New System.Drawing.Size(204, 67)
		Me.fraMesAnoPeriodo.TabIndex = 17
		Me.fraMesAnoPeriodo.Text = "Período"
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
		Me.dtInicio.TabIndex = 11
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl1.Appearance.Options.UseFont = True
		Me.LabelControl1.Location = New System.Drawing.Point(5, 24)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
		Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
		Me.LabelControl1.TabIndex = 2
		Me.LabelControl1.Text = "DE:"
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
		Me.dtFinal.TabIndex = 12
		'
		'LabelControl2
		'
		Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl2.Appearance.Options.UseFont = True
		Me.LabelControl2.Location = New System.Drawing.Point(104, 24)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
		Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
		Me.LabelControl2.TabIndex = 4
		Me.LabelControl2.Text = "ATÉ:"
		'
		'GroupControl2
		'
		Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl2.AppearanceCaption.Options.UseFont = True
		Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl2.Controls.Add(Me.LookUpEdit1)
		Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
		Me.GroupControl2.Name = "GroupControl2"
		Me.GroupControl2.Size = New System.Drawing.Size(204, 55)
		Me.GroupControl2.TabIndex = 19
		Me.GroupControl2.Text = "Operação"
		'
		'LookUpEdit1
		'
		Me.LookUpEdit1.Location = New System.Drawing.Point(5, 25)
		Me.LookUpEdit1.Name = "LookUpEdit1"
		Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
		Me.LookUpEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit1.Properties.AppearanceDropDown.Options.UseFont = True
		Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Operação", 83, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.LookUpEdit1.Properties.DataSource = Me.VendatipoBindingSource
		Me.LookUpEdit1.Properties.DisplayMember = "descricao"
		Me.LookUpEdit1.Properties.DropDownRows = 15
		Me.LookUpEdit1.Properties.ValueMember = "codigo"
		Me.LookUpEdit1.Size = New System.Drawing.Size(194, 24)
		Me.LookUpEdit1.TabIndex = 1
		'
		'VendatipoBindingSource
		'
		Me.VendatipoBindingSource.DataMember = "venda_tipo"
		Me.VendatipoBindingSource.DataSource = Me.DsVenda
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
		Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
		Me.NavBarControl2.Name = "NavBarControl2"
		Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
		Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
		Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
		Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
		Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
		Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
		Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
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
		Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 628)
		Me.NavBarGroupControlContainer1.TabIndex = 0
		'
		'PanelControl17
		'
		Me.PanelControl17.Controls.Add(Me.PanelControl18)
		Me.PanelControl17.Controls.Add(Me.GroupControl1)
		Me.PanelControl17.Controls.Add(Me.fraMesAnoPeriodo)
		Me.PanelControl17.Controls.Add(Me.GroupControl2)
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
		Me.PanelControl18.Location = New System.Drawing.Point(2, 211)
		Me.PanelControl18.Name = "PanelControl18"
		Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
		Me.PanelControl18.TabIndex = 31
		'
		'frmPagamentosLoja
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(984, 661)
		Me.Controls.Add(Me.GridControl1)
		Me.Controls.Add(Me.NavBarControl2)
		Me.Controls.Add(Me.PanelControl4)
		Me.IconOptions.ShowIcon = False
		Me.Name = "frmPagamentosLoja"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Pagamentos por Loja"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CaixadetalhadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VendamovimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl4.ResumeLayout(False)
		CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraLayout.ResumeLayout(False)
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl1.ResumeLayout(False)
		CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraMesAnoPeriodo.ResumeLayout(False)
		Me.fraMesAnoPeriodo.PerformLayout()
		CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl2.ResumeLayout(False)
		CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.VendatipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.NavBarControl2.ResumeLayout(False)
		Me.NavBarGroupControlContainer1.ResumeLayout(False)
		CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl17.ResumeLayout(False)
		CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl18.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_grupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcod_pagto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcod_movimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents coltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LojaresumoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents CaixadetalhadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCaixa As LordaNor.dsCaixa
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents VendatipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsVenda As LordaNor.dsVenda
    Friend WithEvents VendapagtogrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendapagtoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendamovimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
End Class
