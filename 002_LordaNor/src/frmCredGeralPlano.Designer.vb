<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredGeralPlano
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredGeralPlano))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtVence2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GeralcrediariolojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediarioConsulta = New LordaNor.dsCrediarioConsulta()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodloja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CredplanosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.colqtdcontratos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdcontratosacordo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorcompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorentrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalortotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcvenc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlparcvenc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcvencpaga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlparcvencpaga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinadimplencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcpaga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlparcpaga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblInadimplencia = New DevExpress.XtraEditors.LabelControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeralcrediariolojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediarioConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredplanosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 509)
        Me.NavBarControl1.TabIndex = 43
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
        Me.navImprimir.Caption = "Imprimir"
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
        Me.SimpleButton5.TabIndex = 3
        Me.SimpleButton5.Text = "Filtrar"
        '
        'dtVence2
        '
        Me.dtVence2.EditValue = Nothing
        Me.dtVence2.EnterMoveNextControl = True
        Me.dtVence2.Location = New System.Drawing.Point(104, 39)
        Me.dtVence2.Name = "dtVence2"
        Me.dtVence2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence2.Properties.Appearance.Options.UseFont = True
        Me.dtVence2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence2.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence2.Size = New System.Drawing.Size(95, 24)
        Me.dtVence2.TabIndex = 12
        '
        'dtVence1
        '
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.EnterMoveNextControl = True
        Me.dtVence1.Location = New System.Drawing.Point(6, 39)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence1.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence1.Size = New System.Drawing.Size(95, 24)
        Me.dtVence1.TabIndex = 11
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.GeralcrediariolojaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(333, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(651, 661)
        Me.GridControl1.TabIndex = 45
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GeralcrediariolojaBindingSource
        '
        Me.GeralcrediariolojaBindingSource.DataMember = "geral_crediarioloja"
        Me.GeralcrediariolojaBindingSource.DataSource = Me.DsCrediarioConsulta
        '
        'DsCrediarioConsulta
        '
        Me.DsCrediarioConsulta.DataSetName = "dsCrediarioConsulta"
        Me.DsCrediarioConsulta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.FooterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Appearance.FooterPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodloja, Me.colqtdcontratos, Me.colqtdcontratosacordo, Me.GridColumn1, Me.colvalorcompra, Me.colvalorentrada, Me.colvalortotal, Me.colqtdparcvenc, Me.colvlparcvenc, Me.colqtdparcvencpaga, Me.colvlparcvencpaga, Me.colinadimplencia, Me.colqtdparcpaga, Me.colvlparcpaga})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'colcodloja
        '
        Me.colcodloja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodloja.AppearanceCell.Options.UseFont = True
        Me.colcodloja.AppearanceCell.Options.UseTextOptions = True
        Me.colcodloja.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodloja.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodloja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodloja.AppearanceHeader.Options.UseFont = True
        Me.colcodloja.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodloja.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodloja.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodloja.Caption = "Plano"
        Me.colcodloja.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodloja.FieldName = "codloja"
        Me.colcodloja.Name = "colcodloja"
        Me.colcodloja.OptionsColumn.AllowEdit = False
        Me.colcodloja.OptionsColumn.AllowFocus = False
        Me.colcodloja.Visible = True
        Me.colcodloja.VisibleIndex = 0
        Me.colcodloja.Width = 81
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Plano")})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.CredplanosBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'CredplanosBindingSource
        '
        Me.CredplanosBindingSource.DataMember = "cred_planos"
        Me.CredplanosBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colqtdcontratos
        '
        Me.colqtdcontratos.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdcontratos.AppearanceCell.Options.UseFont = True
        Me.colqtdcontratos.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdcontratos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdcontratos.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdcontratos.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdcontratos.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdcontratos.AppearanceHeader.Options.UseFont = True
        Me.colqtdcontratos.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdcontratos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdcontratos.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdcontratos.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdcontratos.Caption = "Contratos Emitidos"
        Me.colqtdcontratos.DisplayFormat.FormatString = "n0"
        Me.colqtdcontratos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdcontratos.FieldName = "qtdcontratos"
        Me.colqtdcontratos.Name = "colqtdcontratos"
        Me.colqtdcontratos.OptionsColumn.AllowEdit = False
        Me.colqtdcontratos.OptionsColumn.AllowFocus = False
        Me.colqtdcontratos.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdcontratos", "{0:n0}")})
        Me.colqtdcontratos.Visible = True
        Me.colqtdcontratos.VisibleIndex = 1
        Me.colqtdcontratos.Width = 58
        '
        'colqtdcontratosacordo
        '
        Me.colqtdcontratosacordo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdcontratosacordo.AppearanceCell.Options.UseFont = True
        Me.colqtdcontratosacordo.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdcontratosacordo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdcontratosacordo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdcontratosacordo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdcontratosacordo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdcontratosacordo.AppearanceHeader.Options.UseFont = True
        Me.colqtdcontratosacordo.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdcontratosacordo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdcontratosacordo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdcontratosacordo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdcontratosacordo.Caption = "Acordos"
        Me.colqtdcontratosacordo.DisplayFormat.FormatString = "n0"
        Me.colqtdcontratosacordo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdcontratosacordo.FieldName = "qtdcontratosacordo"
        Me.colqtdcontratosacordo.Name = "colqtdcontratosacordo"
        Me.colqtdcontratosacordo.OptionsColumn.AllowEdit = False
        Me.colqtdcontratosacordo.OptionsColumn.AllowFocus = False
        Me.colqtdcontratosacordo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdcontratosacordo", "{0:n0}")})
        Me.colqtdcontratosacordo.Visible = True
        Me.colqtdcontratosacordo.VisibleIndex = 2
        Me.colqtdcontratosacordo.Width = 58
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Total Contratos"
        Me.GridColumn1.DisplayFormat.FormatString = "n0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:n0}")})
        Me.GridColumn1.UnboundExpression = "[qtdcontratos] + [qtdcontratosacordo]"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 58
        '
        'colvalorcompra
        '
        Me.colvalorcompra.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcompra.AppearanceCell.Options.UseFont = True
        Me.colvalorcompra.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorcompra.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalorcompra.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcompra.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcompra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcompra.AppearanceHeader.Options.UseFont = True
        Me.colvalorcompra.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorcompra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalorcompra.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcompra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcompra.Caption = "Valor de Compra"
        Me.colvalorcompra.DisplayFormat.FormatString = "n2"
        Me.colvalorcompra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorcompra.FieldName = "valorcompra"
        Me.colvalorcompra.Name = "colvalorcompra"
        Me.colvalorcompra.OptionsColumn.AllowEdit = False
        Me.colvalorcompra.OptionsColumn.AllowFocus = False
        Me.colvalorcompra.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorcompra", "{0:n2}")})
        Me.colvalorcompra.Visible = True
        Me.colvalorcompra.VisibleIndex = 4
        Me.colvalorcompra.Width = 58
        '
        'colvalorentrada
        '
        Me.colvalorentrada.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorentrada.AppearanceCell.Options.UseFont = True
        Me.colvalorentrada.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorentrada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalorentrada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorentrada.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorentrada.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorentrada.AppearanceHeader.Options.UseFont = True
        Me.colvalorentrada.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorentrada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalorentrada.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorentrada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorentrada.Caption = "Valor de Entrada"
        Me.colvalorentrada.DisplayFormat.FormatString = "n2"
        Me.colvalorentrada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorentrada.FieldName = "valorentrada"
        Me.colvalorentrada.Name = "colvalorentrada"
        Me.colvalorentrada.OptionsColumn.AllowEdit = False
        Me.colvalorentrada.OptionsColumn.AllowFocus = False
        Me.colvalorentrada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorentrada", "{0:n2}")})
        Me.colvalorentrada.Visible = True
        Me.colvalorentrada.VisibleIndex = 5
        Me.colvalorentrada.Width = 58
        '
        'colvalortotal
        '
        Me.colvalortotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalortotal.AppearanceCell.Options.UseFont = True
        Me.colvalortotal.AppearanceCell.Options.UseTextOptions = True
        Me.colvalortotal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalortotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalortotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalortotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalortotal.AppearanceHeader.Options.UseFont = True
        Me.colvalortotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalortotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalortotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalortotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalortotal.Caption = "Valor Financiado"
        Me.colvalortotal.DisplayFormat.FormatString = "n2"
        Me.colvalortotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalortotal.FieldName = "valortotal"
        Me.colvalortotal.Name = "colvalortotal"
        Me.colvalortotal.OptionsColumn.AllowEdit = False
        Me.colvalortotal.OptionsColumn.AllowFocus = False
        Me.colvalortotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valortotal", "{0:n2}")})
        Me.colvalortotal.Visible = True
        Me.colvalortotal.VisibleIndex = 6
        Me.colvalortotal.Width = 58
        '
        'colqtdparcvenc
        '
        Me.colqtdparcvenc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcvenc.AppearanceCell.Options.UseFont = True
        Me.colqtdparcvenc.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcvenc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcvenc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcvenc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcvenc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcvenc.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcvenc.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcvenc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcvenc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcvenc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcvenc.Caption = "Qtd. Parcelas a Vencer"
        Me.colqtdparcvenc.DisplayFormat.FormatString = "n0"
        Me.colqtdparcvenc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdparcvenc.FieldName = "qtdparcvenc"
        Me.colqtdparcvenc.Name = "colqtdparcvenc"
        Me.colqtdparcvenc.OptionsColumn.AllowEdit = False
        Me.colqtdparcvenc.OptionsColumn.AllowFocus = False
        Me.colqtdparcvenc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdparcvenc", "{0:n0}")})
        Me.colqtdparcvenc.Width = 58
        '
        'colvlparcvenc
        '
        Me.colvlparcvenc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcvenc.AppearanceCell.Options.UseFont = True
        Me.colvlparcvenc.AppearanceCell.Options.UseTextOptions = True
        Me.colvlparcvenc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcvenc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcvenc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcvenc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcvenc.AppearanceHeader.Options.UseFont = True
        Me.colvlparcvenc.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlparcvenc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcvenc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcvenc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcvenc.Caption = "Valor Parcelas a Vencer"
        Me.colvlparcvenc.DisplayFormat.FormatString = "n2"
        Me.colvlparcvenc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlparcvenc.FieldName = "vlparcvenc"
        Me.colvlparcvenc.Name = "colvlparcvenc"
        Me.colvlparcvenc.OptionsColumn.AllowEdit = False
        Me.colvlparcvenc.OptionsColumn.AllowFocus = False
        Me.colvlparcvenc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparcvenc", "{0:n2}")})
        Me.colvlparcvenc.Visible = True
        Me.colvlparcvenc.VisibleIndex = 7
        Me.colvlparcvenc.Width = 58
        '
        'colqtdparcvencpaga
        '
        Me.colqtdparcvencpaga.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcvencpaga.AppearanceCell.Options.UseFont = True
        Me.colqtdparcvencpaga.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcvencpaga.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcvencpaga.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcvencpaga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcvencpaga.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcvencpaga.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcvencpaga.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcvencpaga.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcvencpaga.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcvencpaga.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcvencpaga.Caption = "Qtd. Parcelas a Vencer Pagas"
        Me.colqtdparcvencpaga.DisplayFormat.FormatString = "n0"
        Me.colqtdparcvencpaga.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdparcvencpaga.FieldName = "qtdparcvencpaga"
        Me.colqtdparcvencpaga.Name = "colqtdparcvencpaga"
        Me.colqtdparcvencpaga.OptionsColumn.AllowEdit = False
        Me.colqtdparcvencpaga.OptionsColumn.AllowFocus = False
        Me.colqtdparcvencpaga.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdparcvencpaga", "{0:n0}")})
        Me.colqtdparcvencpaga.Width = 58
        '
        'colvlparcvencpaga
        '
        Me.colvlparcvencpaga.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcvencpaga.AppearanceCell.Options.UseFont = True
        Me.colvlparcvencpaga.AppearanceCell.Options.UseTextOptions = True
        Me.colvlparcvencpaga.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcvencpaga.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcvencpaga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcvencpaga.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcvencpaga.AppearanceHeader.Options.UseFont = True
        Me.colvlparcvencpaga.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlparcvencpaga.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcvencpaga.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcvencpaga.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcvencpaga.Caption = "Valor Parcelas a Vencer Pagas"
        Me.colvlparcvencpaga.DisplayFormat.FormatString = "n2"
        Me.colvlparcvencpaga.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlparcvencpaga.FieldName = "vlparcvencpaga"
        Me.colvlparcvencpaga.Name = "colvlparcvencpaga"
        Me.colvlparcvencpaga.OptionsColumn.AllowEdit = False
        Me.colvlparcvencpaga.OptionsColumn.AllowFocus = False
        Me.colvlparcvencpaga.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparcvencpaga", "{0:n2}")})
        Me.colvlparcvencpaga.Visible = True
        Me.colvlparcvencpaga.VisibleIndex = 8
        Me.colvlparcvencpaga.Width = 58
        '
        'colinadimplencia
        '
        Me.colinadimplencia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinadimplencia.AppearanceCell.Options.UseFont = True
        Me.colinadimplencia.AppearanceCell.Options.UseTextOptions = True
        Me.colinadimplencia.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colinadimplencia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinadimplencia.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colinadimplencia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colinadimplencia.AppearanceHeader.Options.UseFont = True
        Me.colinadimplencia.AppearanceHeader.Options.UseTextOptions = True
        Me.colinadimplencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colinadimplencia.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colinadimplencia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colinadimplencia.Caption = "% de Inadimplência"
        Me.colinadimplencia.DisplayFormat.FormatString = "n2"
        Me.colinadimplencia.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinadimplencia.FieldName = "inadimplencia"
        Me.colinadimplencia.Name = "colinadimplencia"
        Me.colinadimplencia.OptionsColumn.AllowEdit = False
        Me.colinadimplencia.OptionsColumn.AllowFocus = False
        Me.colinadimplencia.Visible = True
        Me.colinadimplencia.VisibleIndex = 9
        Me.colinadimplencia.Width = 58
        '
        'colqtdparcpaga
        '
        Me.colqtdparcpaga.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcpaga.AppearanceCell.Options.UseFont = True
        Me.colqtdparcpaga.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcpaga.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcpaga.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcpaga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcpaga.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcpaga.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcpaga.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcpaga.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcpaga.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcpaga.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcpaga.Caption = "Qtd. Parcela Pagas"
        Me.colqtdparcpaga.DisplayFormat.FormatString = "n0"
        Me.colqtdparcpaga.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdparcpaga.FieldName = "qtdparcpaga"
        Me.colqtdparcpaga.Name = "colqtdparcpaga"
        Me.colqtdparcpaga.OptionsColumn.AllowEdit = False
        Me.colqtdparcpaga.OptionsColumn.AllowFocus = False
        Me.colqtdparcpaga.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtdparcpaga", "{0:n0}")})
        Me.colqtdparcpaga.Width = 58
        '
        'colvlparcpaga
        '
        Me.colvlparcpaga.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcpaga.AppearanceCell.Options.UseFont = True
        Me.colvlparcpaga.AppearanceCell.Options.UseTextOptions = True
        Me.colvlparcpaga.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcpaga.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcpaga.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcpaga.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlparcpaga.AppearanceHeader.Options.UseFont = True
        Me.colvlparcpaga.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlparcpaga.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcpaga.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcpaga.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcpaga.Caption = "Valor de Parcela Pagas"
        Me.colvlparcpaga.DisplayFormat.FormatString = "n2"
        Me.colvlparcpaga.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlparcpaga.FieldName = "vlparcpaga"
        Me.colvlparcpaga.Name = "colvlparcpaga"
        Me.colvlparcpaga.OptionsColumn.AllowEdit = False
        Me.colvlparcpaga.OptionsColumn.AllowFocus = False
        Me.colvlparcpaga.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparcpaga", "{0:n2}")})
        Me.colvlparcpaga.Visible = True
        Me.colvlparcpaga.VisibleIndex = 10
        Me.colvlparcpaga.Width = 64
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.NavBarControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.fraLayout)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl2.TabIndex = 46
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblInadimplencia)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 511)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(121, 74)
        Me.GroupControl1.TabIndex = 45
        Me.GroupControl1.Text = "% Inadimplência"
        '
        'lblInadimplencia
        '
        Me.lblInadimplencia.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInadimplencia.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblInadimplencia.Appearance.Options.UseFont = True
        Me.lblInadimplencia.Appearance.Options.UseForeColor = True
        Me.lblInadimplencia.Appearance.Options.UseTextOptions = True
        Me.lblInadimplencia.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblInadimplencia.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblInadimplencia.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInadimplencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInadimplencia.Location = New System.Drawing.Point(2, 22)
        Me.lblInadimplencia.Name = "lblInadimplencia"
        Me.lblInadimplencia.Size = New System.Drawing.Size(117, 50)
        Me.lblInadimplencia.TabIndex = 0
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
        Me.fraLayout.TabIndex = 44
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
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 53
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup1.Appearance.Options.UseFont = True
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 583
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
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
        Me.PanelControl18.Location = New System.Drawing.Point(2, 71)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.dtVence2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.dtVence1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 69)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Período de Emissão"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(104, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "ATÉ:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(6, 27)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "DE:"
        '
        'frmCredGeralPlano
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCredGeralPlano"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Posição Geral por Plano"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeralcrediariolojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediarioConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredplanosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtVence2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtVence1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GeralcrediariolojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCrediarioConsulta As LordaNor.dsCrediarioConsulta
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdcontratos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdcontratosacordo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorcompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorentrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalortotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcvenc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlparcvenc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcvencpaga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlparcvencpaga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinadimplencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcpaga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlparcpaga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblInadimplencia As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CredplanosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCrediario As LordaNor.dsCrediario
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
