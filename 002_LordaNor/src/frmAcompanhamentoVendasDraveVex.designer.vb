<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcompanhamentoVendasDraveVex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcompanhamentoVendasDraveVex))
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.spRestantes = New DevExpress.XtraEditors.SpinEdit()
        Me.spTrabalhados = New DevExpress.XtraEditors.SpinEdit()
        Me.cmbAno = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbMes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AcompanhamentodravevexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFuncionarios = New LordaNor.dsFuncionarios()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfaixa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coll20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.ColunaauxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ProjecaodravevexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_loja1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colcod_vendedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coltotal_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprojecao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.spRestantes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spTrabalhados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcompanhamentodravevexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColunaauxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjecaodravevexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.SuspendLayout()
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(138, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 13
        Me.SimpleButton5.Text = "Filtrar"
        '
        'spRestantes
        '
        Me.spRestantes.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spRestantes.Location = New System.Drawing.Point(7, 25)
        Me.spRestantes.Name = "spRestantes"
        Me.spRestantes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spRestantes.Properties.Appearance.Options.UseFont = True
        Me.spRestantes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spRestantes.Properties.DisplayFormat.FormatString = "n0"
        Me.spRestantes.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spRestantes.Properties.EditFormat.FormatString = "n0"
        Me.spRestantes.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spRestantes.Properties.MaskSettings.Set("mask", "n0")
        Me.spRestantes.Properties.MaxLength = 2
        Me.spRestantes.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.spRestantes.Size = New System.Drawing.Size(74, 24)
        Me.spRestantes.TabIndex = 1
        '
        'spTrabalhados
        '
        Me.spTrabalhados.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spTrabalhados.Location = New System.Drawing.Point(7, 25)
        Me.spTrabalhados.Name = "spTrabalhados"
        Me.spTrabalhados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spTrabalhados.Properties.Appearance.Options.UseFont = True
        Me.spTrabalhados.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spTrabalhados.Properties.DisplayFormat.FormatString = "n0"
        Me.spTrabalhados.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTrabalhados.Properties.EditFormat.FormatString = "n0"
        Me.spTrabalhados.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTrabalhados.Properties.MaskSettings.Set("mask", "n0")
        Me.spTrabalhados.Properties.MaxLength = 2
        Me.spTrabalhados.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.spTrabalhados.Size = New System.Drawing.Size(74, 24)
        Me.spTrabalhados.TabIndex = 0
        '
        'cmbAno
        '
        Me.cmbAno.Location = New System.Drawing.Point(5, 25)
        Me.cmbAno.Name = "cmbAno"
        Me.cmbAno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAno.Properties.Appearance.Options.UseFont = True
        Me.cmbAno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAno.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.cmbAno.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAno.Size = New System.Drawing.Size(101, 24)
        Me.cmbAno.TabIndex = 1
        '
        'cmbMes
        '
        Me.cmbMes.Location = New System.Drawing.Point(5, 25)
        Me.cmbMes.Name = "cmbMes"
        Me.cmbMes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMes.Properties.Appearance.Options.UseFont = True
        Me.cmbMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMes.Properties.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.cmbMes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMes.Size = New System.Drawing.Size(74, 24)
        Me.cmbMes.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AcompanhamentodravevexBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(677, 632)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AcompanhamentodravevexBindingSource
        '
        Me.AcompanhamentodravevexBindingSource.DataMember = "acompanhamento_dravevex"
        Me.AcompanhamentodravevexBindingSource.DataSource = Me.DsFuncionarios
        '
        'DsFuncionarios
        '
        Me.DsFuncionarios.DataSetName = "dsFuncionarios"
        Me.DsFuncionarios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfaixa, Me.coll01, Me.coll02, Me.coll03, Me.coll04, Me.coll05, Me.coll06, Me.coll07, Me.coll08, Me.coll09, Me.coll10, Me.coll11, Me.coll12, Me.coll13, Me.coll14, Me.coll15, Me.coll16, Me.coll17, Me.coll18, Me.coll19, Me.coll20, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_total", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_vendas", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_total", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colfaixa
        '
        Me.colfaixa.AppearanceCell.Options.UseTextOptions = True
        Me.colfaixa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colfaixa.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfaixa.AppearanceHeader.Options.UseTextOptions = True
        Me.colfaixa.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colfaixa.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfaixa.Caption = "FAIXA DE VENDAS"
        Me.colfaixa.FieldName = "faixa"
        Me.colfaixa.Name = "colfaixa"
        Me.colfaixa.OptionsColumn.AllowEdit = False
        Me.colfaixa.OptionsColumn.AllowFocus = False
        Me.colfaixa.Visible = True
        Me.colfaixa.VisibleIndex = 0
        Me.colfaixa.Width = 184
        '
        'coll01
        '
        Me.coll01.AppearanceCell.Options.UseTextOptions = True
        Me.coll01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll01.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll01.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll01.AppearanceHeader.Options.UseTextOptions = True
        Me.coll01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll01.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll01.Caption = "-"
        Me.coll01.FieldName = "l01"
        Me.coll01.Name = "coll01"
        Me.coll01.OptionsColumn.AllowEdit = False
        Me.coll01.OptionsColumn.AllowFocus = False
        Me.coll01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l01", "{0:n0}")})
        Me.coll01.Visible = True
        Me.coll01.VisibleIndex = 1
        Me.coll01.Width = 28
        '
        'coll02
        '
        Me.coll02.AppearanceCell.Options.UseTextOptions = True
        Me.coll02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll02.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll02.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll02.AppearanceHeader.Options.UseTextOptions = True
        Me.coll02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll02.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll02.Caption = "-"
        Me.coll02.FieldName = "l02"
        Me.coll02.Name = "coll02"
        Me.coll02.OptionsColumn.AllowEdit = False
        Me.coll02.OptionsColumn.AllowFocus = False
        Me.coll02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l02", "{0:n0}")})
        Me.coll02.Visible = True
        Me.coll02.VisibleIndex = 2
        Me.coll02.Width = 28
        '
        'coll03
        '
        Me.coll03.AppearanceCell.Options.UseTextOptions = True
        Me.coll03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll03.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll03.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll03.AppearanceHeader.Options.UseTextOptions = True
        Me.coll03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll03.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll03.Caption = "-"
        Me.coll03.FieldName = "l03"
        Me.coll03.Name = "coll03"
        Me.coll03.OptionsColumn.AllowEdit = False
        Me.coll03.OptionsColumn.AllowFocus = False
        Me.coll03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l03", "{0:n0}")})
        Me.coll03.Visible = True
        Me.coll03.VisibleIndex = 3
        Me.coll03.Width = 28
        '
        'coll04
        '
        Me.coll04.AppearanceCell.Options.UseTextOptions = True
        Me.coll04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll04.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll04.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll04.AppearanceHeader.Options.UseTextOptions = True
        Me.coll04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll04.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll04.Caption = "-"
        Me.coll04.FieldName = "l04"
        Me.coll04.Name = "coll04"
        Me.coll04.OptionsColumn.AllowEdit = False
        Me.coll04.OptionsColumn.AllowFocus = False
        Me.coll04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l04", "{0:n0}")})
        Me.coll04.Visible = True
        Me.coll04.VisibleIndex = 4
        Me.coll04.Width = 28
        '
        'coll05
        '
        Me.coll05.AppearanceCell.Options.UseTextOptions = True
        Me.coll05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll05.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll05.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll05.AppearanceHeader.Options.UseTextOptions = True
        Me.coll05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll05.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll05.Caption = "-"
        Me.coll05.FieldName = "l05"
        Me.coll05.Name = "coll05"
        Me.coll05.OptionsColumn.AllowEdit = False
        Me.coll05.OptionsColumn.AllowFocus = False
        Me.coll05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l05", "{0:n0}")})
        Me.coll05.Visible = True
        Me.coll05.VisibleIndex = 5
        Me.coll05.Width = 28
        '
        'coll06
        '
        Me.coll06.AppearanceCell.Options.UseTextOptions = True
        Me.coll06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll06.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll06.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll06.AppearanceHeader.Options.UseTextOptions = True
        Me.coll06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll06.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll06.Caption = "-"
        Me.coll06.FieldName = "l06"
        Me.coll06.Name = "coll06"
        Me.coll06.OptionsColumn.AllowEdit = False
        Me.coll06.OptionsColumn.AllowFocus = False
        Me.coll06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l06", "{0:n0}")})
        Me.coll06.Visible = True
        Me.coll06.VisibleIndex = 6
        Me.coll06.Width = 28
        '
        'coll07
        '
        Me.coll07.AppearanceCell.Options.UseTextOptions = True
        Me.coll07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll07.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll07.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll07.AppearanceHeader.Options.UseTextOptions = True
        Me.coll07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll07.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll07.Caption = "-"
        Me.coll07.FieldName = "l07"
        Me.coll07.Name = "coll07"
        Me.coll07.OptionsColumn.AllowEdit = False
        Me.coll07.OptionsColumn.AllowFocus = False
        Me.coll07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l07", "{0:n0}")})
        Me.coll07.Visible = True
        Me.coll07.VisibleIndex = 7
        Me.coll07.Width = 28
        '
        'coll08
        '
        Me.coll08.AppearanceCell.Options.UseTextOptions = True
        Me.coll08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll08.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll08.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll08.AppearanceHeader.Options.UseTextOptions = True
        Me.coll08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll08.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll08.Caption = "-"
        Me.coll08.FieldName = "l08"
        Me.coll08.Name = "coll08"
        Me.coll08.OptionsColumn.AllowEdit = False
        Me.coll08.OptionsColumn.AllowFocus = False
        Me.coll08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l08", "{0:n0}")})
        Me.coll08.Visible = True
        Me.coll08.VisibleIndex = 8
        Me.coll08.Width = 28
        '
        'coll09
        '
        Me.coll09.AppearanceCell.Options.UseTextOptions = True
        Me.coll09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll09.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll09.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll09.AppearanceHeader.Options.UseTextOptions = True
        Me.coll09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll09.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll09.Caption = "-"
        Me.coll09.FieldName = "l09"
        Me.coll09.Name = "coll09"
        Me.coll09.OptionsColumn.AllowEdit = False
        Me.coll09.OptionsColumn.AllowFocus = False
        Me.coll09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l09", "{0:n0}")})
        Me.coll09.Visible = True
        Me.coll09.VisibleIndex = 9
        Me.coll09.Width = 28
        '
        'coll10
        '
        Me.coll10.AppearanceCell.Options.UseTextOptions = True
        Me.coll10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll10.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll10.AppearanceHeader.Options.UseTextOptions = True
        Me.coll10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll10.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll10.Caption = "-"
        Me.coll10.FieldName = "l10"
        Me.coll10.Name = "coll10"
        Me.coll10.OptionsColumn.AllowEdit = False
        Me.coll10.OptionsColumn.AllowFocus = False
        Me.coll10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l10", "{0:n0}")})
        Me.coll10.Visible = True
        Me.coll10.VisibleIndex = 10
        Me.coll10.Width = 28
        '
        'coll11
        '
        Me.coll11.AppearanceCell.Options.UseTextOptions = True
        Me.coll11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll11.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll11.AppearanceHeader.Options.UseTextOptions = True
        Me.coll11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll11.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll11.Caption = "-"
        Me.coll11.FieldName = "l11"
        Me.coll11.Name = "coll11"
        Me.coll11.OptionsColumn.AllowEdit = False
        Me.coll11.OptionsColumn.AllowFocus = False
        Me.coll11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l11", "{0:n0}")})
        Me.coll11.Visible = True
        Me.coll11.VisibleIndex = 11
        Me.coll11.Width = 28
        '
        'coll12
        '
        Me.coll12.AppearanceCell.Options.UseTextOptions = True
        Me.coll12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll12.AppearanceHeader.Options.UseTextOptions = True
        Me.coll12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll12.Caption = "-"
        Me.coll12.FieldName = "l12"
        Me.coll12.Name = "coll12"
        Me.coll12.OptionsColumn.AllowEdit = False
        Me.coll12.OptionsColumn.AllowFocus = False
        Me.coll12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l12", "{0:n0}")})
        Me.coll12.Visible = True
        Me.coll12.VisibleIndex = 12
        Me.coll12.Width = 28
        '
        'coll13
        '
        Me.coll13.AppearanceCell.Options.UseTextOptions = True
        Me.coll13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll13.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll13.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll13.AppearanceHeader.Options.UseTextOptions = True
        Me.coll13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll13.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll13.Caption = "-"
        Me.coll13.FieldName = "l13"
        Me.coll13.Name = "coll13"
        Me.coll13.OptionsColumn.AllowEdit = False
        Me.coll13.OptionsColumn.AllowFocus = False
        Me.coll13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l13", "{0:n0}")})
        Me.coll13.Visible = True
        Me.coll13.VisibleIndex = 13
        Me.coll13.Width = 28
        '
        'coll14
        '
        Me.coll14.AppearanceCell.Options.UseTextOptions = True
        Me.coll14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll14.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll14.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll14.AppearanceHeader.Options.UseTextOptions = True
        Me.coll14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll14.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll14.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll14.Caption = "-"
        Me.coll14.FieldName = "l14"
        Me.coll14.Name = "coll14"
        Me.coll14.OptionsColumn.AllowEdit = False
        Me.coll14.OptionsColumn.AllowFocus = False
        Me.coll14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l14", "{0:n0}")})
        Me.coll14.Visible = True
        Me.coll14.VisibleIndex = 14
        Me.coll14.Width = 28
        '
        'coll15
        '
        Me.coll15.AppearanceCell.Options.UseTextOptions = True
        Me.coll15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll15.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll15.AppearanceHeader.Options.UseTextOptions = True
        Me.coll15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll15.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll15.Caption = "-"
        Me.coll15.FieldName = "l15"
        Me.coll15.Name = "coll15"
        Me.coll15.OptionsColumn.AllowEdit = False
        Me.coll15.OptionsColumn.AllowFocus = False
        Me.coll15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l15", "{0:n0}")})
        Me.coll15.Visible = True
        Me.coll15.VisibleIndex = 15
        Me.coll15.Width = 28
        '
        'coll16
        '
        Me.coll16.AppearanceCell.Options.UseTextOptions = True
        Me.coll16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll16.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll16.AppearanceHeader.Options.UseTextOptions = True
        Me.coll16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll16.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll16.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll16.Caption = "-"
        Me.coll16.FieldName = "l16"
        Me.coll16.Name = "coll16"
        Me.coll16.OptionsColumn.AllowEdit = False
        Me.coll16.OptionsColumn.AllowFocus = False
        Me.coll16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l16", "{0:n0}")})
        Me.coll16.Visible = True
        Me.coll16.VisibleIndex = 16
        Me.coll16.Width = 28
        '
        'coll17
        '
        Me.coll17.AppearanceCell.Options.UseTextOptions = True
        Me.coll17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll17.AppearanceHeader.Options.UseTextOptions = True
        Me.coll17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll17.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll17.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll17.Caption = "-"
        Me.coll17.FieldName = "l17"
        Me.coll17.Name = "coll17"
        Me.coll17.OptionsColumn.AllowEdit = False
        Me.coll17.OptionsColumn.AllowFocus = False
        Me.coll17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l17", "{0:n0}")})
        Me.coll17.Visible = True
        Me.coll17.VisibleIndex = 17
        Me.coll17.Width = 28
        '
        'coll18
        '
        Me.coll18.AppearanceCell.Options.UseTextOptions = True
        Me.coll18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll18.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll18.AppearanceHeader.Options.UseTextOptions = True
        Me.coll18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll18.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll18.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll18.Caption = "-"
        Me.coll18.FieldName = "l18"
        Me.coll18.Name = "coll18"
        Me.coll18.OptionsColumn.AllowEdit = False
        Me.coll18.OptionsColumn.AllowFocus = False
        Me.coll18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l18", "{0:n0}")})
        Me.coll18.Visible = True
        Me.coll18.VisibleIndex = 18
        Me.coll18.Width = 28
        '
        'coll19
        '
        Me.coll19.AppearanceCell.Options.UseTextOptions = True
        Me.coll19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll19.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll19.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll19.AppearanceHeader.Options.UseTextOptions = True
        Me.coll19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll19.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll19.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll19.Caption = "-"
        Me.coll19.FieldName = "l19"
        Me.coll19.Name = "coll19"
        Me.coll19.OptionsColumn.AllowEdit = False
        Me.coll19.OptionsColumn.AllowFocus = False
        Me.coll19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l19", "{0:n0}")})
        Me.coll19.Visible = True
        Me.coll19.VisibleIndex = 19
        Me.coll19.Width = 35
        '
        'coll20
        '
        Me.coll20.AppearanceCell.Options.UseTextOptions = True
        Me.coll20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll20.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll20.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll20.AppearanceHeader.Options.UseTextOptions = True
        Me.coll20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coll20.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coll20.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coll20.Caption = "-"
        Me.coll20.FieldName = "l20"
        Me.coll20.Name = "coll20"
        Me.coll20.OptionsColumn.AllowEdit = False
        Me.coll20.OptionsColumn.AllowFocus = False
        Me.coll20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "l20", "{0:n0}")})
        Me.coll20.Visible = True
        Me.coll20.VisibleIndex = 20
        Me.coll20.Width = 30
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "TOTAL"
        Me.GridColumn1.FieldName = "total"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", "{0:n0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 21
        Me.GridColumn1.Width = 110
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 97
        Me.NavBarControl1.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl1.Size = New System.Drawing.Size(97, 661)
        Me.NavBarControl1.TabIndex = 18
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
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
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
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'ColunaauxBindingSource
        '
        Me.ColunaauxBindingSource.DataMember = "colunaaux"
        Me.ColunaauxBindingSource.DataSource = Me.DsFuncionarios
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(305, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(679, 661)
        Me.XtraTabControl1.TabIndex = 20
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(677, 632)
        Me.XtraTabPage1.Text = "Distribuição"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(677, 632)
        Me.XtraTabPage2.Text = "Projeção de Vendas"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ProjecaodravevexBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(699, 632)
        Me.GridControl3.TabIndex = 10
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'ProjecaodravevexBindingSource
        '
        Me.ProjecaodravevexBindingSource.DataMember = "projecao_dravevex"
        Me.ProjecaodravevexBindingSource.DataSource = Me.DsFuncionarios
        '
        'GridView3
        '
        Me.GridView3.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView3.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView3.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView3.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView3.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView3.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView3.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView3.ColumnPanelRowHeight = 30
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_loja1, Me.colcod_vendedor, Me.coltotal_vendas, Me.colprojecao})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupCount = 1
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_total", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde_vendas", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_total", Nothing, "{0:n2}")})
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.MultiSelect = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.RowHeight = 28
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_loja1, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colcod_loja1
        '
        Me.colcod_loja1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja1.AppearanceCell.Options.UseFont = True
        Me.colcod_loja1.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_loja1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colcod_loja1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja1.AppearanceHeader.Options.UseFont = True
        Me.colcod_loja1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_loja1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colcod_loja1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja1.Caption = "Loja"
        Me.colcod_loja1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_loja1.FieldName = "cod_loja"
        Me.colcod_loja1.Name = "colcod_loja1"
        Me.colcod_loja1.OptionsColumn.AllowEdit = False
        Me.colcod_loja1.OptionsColumn.AllowFocus = False
        Me.colcod_loja1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colcod_loja1.Visible = True
        Me.colcod_loja1.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
        'colcod_vendedor
        '
        Me.colcod_vendedor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceCell.Options.UseFont = True
        Me.colcod_vendedor.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_vendedor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colcod_vendedor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_vendedor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_vendedor.AppearanceHeader.Options.UseFont = True
        Me.colcod_vendedor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_vendedor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colcod_vendedor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_vendedor.Caption = "Vendedor"
        Me.colcod_vendedor.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_vendedor.FieldName = "cod_vendedor"
        Me.colcod_vendedor.Name = "colcod_vendedor"
        Me.colcod_vendedor.OptionsColumn.AllowEdit = False
        Me.colcod_vendedor.OptionsColumn.AllowFocus = False
        Me.colcod_vendedor.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Excel
        Me.colcod_vendedor.Visible = True
        Me.colcod_vendedor.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Vendedor")})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.VendedorBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'VendedorBindingSource
        '
        Me.VendedorBindingSource.DataMember = "vendedor"
        Me.VendedorBindingSource.DataSource = Me.DsCadastros
        '
        'coltotal_vendas
        '
        Me.coltotal_vendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_vendas.AppearanceCell.Options.UseFont = True
        Me.coltotal_vendas.AppearanceCell.Options.UseTextOptions = True
        Me.coltotal_vendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coltotal_vendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal_vendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltotal_vendas.AppearanceHeader.Options.UseFont = True
        Me.coltotal_vendas.AppearanceHeader.Options.UseTextOptions = True
        Me.coltotal_vendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.coltotal_vendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltotal_vendas.Caption = "Vendas"
        Me.coltotal_vendas.DisplayFormat.FormatString = "n2"
        Me.coltotal_vendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltotal_vendas.FieldName = "total_vendas"
        Me.coltotal_vendas.Name = "coltotal_vendas"
        Me.coltotal_vendas.OptionsColumn.AllowEdit = False
        Me.coltotal_vendas.OptionsColumn.AllowFocus = False
        Me.coltotal_vendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_vendas", "{0:0.##}")})
        Me.coltotal_vendas.Visible = True
        Me.coltotal_vendas.VisibleIndex = 1
        '
        'colprojecao
        '
        Me.colprojecao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprojecao.AppearanceCell.Options.UseFont = True
        Me.colprojecao.AppearanceCell.Options.UseTextOptions = True
        Me.colprojecao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colprojecao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprojecao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprojecao.AppearanceHeader.Options.UseFont = True
        Me.colprojecao.AppearanceHeader.Options.UseTextOptions = True
        Me.colprojecao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colprojecao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprojecao.Caption = "Projeção de Vendas"
        Me.colprojecao.DisplayFormat.FormatString = "n2"
        Me.colprojecao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprojecao.FieldName = "projecao"
        Me.colprojecao.Name = "colprojecao"
        Me.colprojecao.OptionsColumn.AllowEdit = False
        Me.colprojecao.OptionsColumn.AllowFocus = False
        Me.colprojecao.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "projecao", "{0:0.##}")})
        Me.colprojecao.Visible = True
        Me.colprojecao.VisibleIndex = 2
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
        Me.NavBarControl2.Location = New System.Drawing.Point(97, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[True]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 64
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
        Me.PanelControl17.Controls.Add(Me.fraTopo)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 628)
        Me.PanelControl17.TabIndex = 0
        '
        'fraTopo
        '
        Me.fraTopo.Controls.Add(Me.PanelControl18)
        Me.fraTopo.Controls.Add(Me.GroupControl1)
        Me.fraTopo.Controls.Add(Me.GroupControl8)
        Me.fraTopo.Controls.Add(Me.PanelControl3)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(2, 2)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(204, 237)
        Me.fraTopo.TabIndex = 33
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 170)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(200, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.spRestantes)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 115)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 55)
        Me.GroupControl1.TabIndex = 36
        Me.GroupControl1.Text = "Dias Restantes"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.spTrabalhados)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(2, 60)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(200, 55)
        Me.GroupControl8.TabIndex = 35
        Me.GroupControl8.Text = "Dias Trabalhados"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(200, 58)
        Me.PanelControl3.TabIndex = 32
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.cmbAno)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(87, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(111, 54)
        Me.GroupControl6.TabIndex = 18
        Me.GroupControl6.Text = "Ano"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.cmbMes)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(85, 54)
        Me.GroupControl7.TabIndex = 17
        Me.GroupControl7.Text = "Mês"
        '
        'frmAcompanhamentoVendasDraveVex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmAcompanhamentoVendasDraveVex"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acompanhamento de Vendas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.spRestantes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spTrabalhados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcompanhamentodravevexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColunaauxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjecaodravevexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbAno As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbMes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents spRestantes As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spTrabalhados As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents AcompanhamentodravevexBindingSource As BindingSource
    Friend WithEvents DsFuncionarios As dsFuncionarios
    Friend WithEvents colfaixa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coll20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColunaauxBindingSource As BindingSource
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ProjecaodravevexBindingSource As BindingSource
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_loja1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_vendedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltotal_vendas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprojecao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendedorBindingSource As BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
