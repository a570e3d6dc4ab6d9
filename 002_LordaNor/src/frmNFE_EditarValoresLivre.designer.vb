<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_EditarValoresLivre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_EditarValoresLivre))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.NfeitenseditarlivreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNFE = New LordaNor.dsNFE()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodigoproduto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricaoproduto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecobruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.coldesconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_icms_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ipi_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_pis_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_cofins_valor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbaseicmsunitario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbaseicmstotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.NfecabeceditarlivreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltot_frete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.coltot_desconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_produtos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_icms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_ipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_pis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_cofins = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_nota = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltot_bc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfeitenseditarlivreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NfecabeceditarlivreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 97
        Me.NavBarControl1.Size = New System.Drawing.Size(97, 670)
        Me.NavBarControl1.TabIndex = 12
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
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.NfeitenseditarlivreBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 22)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl3.Size = New System.Drawing.Size(897, 527)
        Me.GridControl3.TabIndex = 19
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'NfeitenseditarlivreBindingSource
        '
        Me.NfeitenseditarlivreBindingSource.DataMember = "nfe_itenseditarlivre"
        Me.NfeitenseditarlivreBindingSource.DataSource = Me.DsNFE
        '
        'DsNFE
        '
        Me.DsNFE.DataSetName = "dsNFE"
        Me.DsNFE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView3
        '
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.ColumnPanelRowHeight = 40
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigoproduto, Me.coldescricaoproduto, Me.colqtd, Me.colprecobruto, Me.coldesconto, Me.colprecoliquido, Me.colP_icms_valor, Me.colP_ipi_valor, Me.colP_pis_valor, Me.colP_cofins_valor, Me.colbaseicmsunitario, Me.colbaseicmstotal})
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "CANCELADO"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView3.FormatRules.Add(GridFormatRule1)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_estoque", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn3", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn4", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_qtdevenda", Nothing, "{0:n0}")})
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsCustomization.AllowRowSizing = True
        Me.GridView3.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView3.OptionsSelection.MultiSelect = True
        Me.GridView3.OptionsView.RowAutoHeight = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colcodigoproduto
        '
        Me.colcodigoproduto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigoproduto.AppearanceCell.Options.UseFont = True
        Me.colcodigoproduto.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigoproduto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigoproduto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigoproduto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigoproduto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigoproduto.AppearanceHeader.Options.UseFont = True
        Me.colcodigoproduto.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigoproduto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigoproduto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigoproduto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigoproduto.Caption = "Código do Produto"
        Me.colcodigoproduto.FieldName = "codigoproduto"
        Me.colcodigoproduto.Name = "colcodigoproduto"
        Me.colcodigoproduto.OptionsColumn.AllowEdit = False
        Me.colcodigoproduto.OptionsColumn.AllowFocus = False
        Me.colcodigoproduto.Visible = True
        Me.colcodigoproduto.VisibleIndex = 0
        Me.colcodigoproduto.Width = 67
        '
        'coldescricaoproduto
        '
        Me.coldescricaoproduto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoproduto.AppearanceCell.Options.UseFont = True
        Me.coldescricaoproduto.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricaoproduto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoproduto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoproduto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricaoproduto.AppearanceHeader.Options.UseFont = True
        Me.coldescricaoproduto.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricaoproduto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricaoproduto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricaoproduto.Caption = "Descrição do Produto"
        Me.coldescricaoproduto.FieldName = "descricaoproduto"
        Me.coldescricaoproduto.Name = "coldescricaoproduto"
        Me.coldescricaoproduto.OptionsColumn.AllowEdit = False
        Me.coldescricaoproduto.OptionsColumn.AllowFocus = False
        Me.coldescricaoproduto.Visible = True
        Me.coldescricaoproduto.VisibleIndex = 1
        Me.coldescricaoproduto.Width = 236
        '
        'colqtd
        '
        Me.colqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd.AppearanceCell.Options.UseFont = True
        Me.colqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd.AppearanceHeader.Options.UseFont = True
        Me.colqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd.Caption = "Qtd"
        Me.colqtd.FieldName = "qtd"
        Me.colqtd.Name = "colqtd"
        Me.colqtd.OptionsColumn.AllowEdit = False
        Me.colqtd.OptionsColumn.AllowFocus = False
        Me.colqtd.Visible = True
        Me.colqtd.VisibleIndex = 2
        Me.colqtd.Width = 53
        '
        'colprecobruto
        '
        Me.colprecobruto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecobruto.AppearanceCell.Options.UseFont = True
        Me.colprecobruto.AppearanceCell.Options.UseTextOptions = True
        Me.colprecobruto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecobruto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecobruto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecobruto.AppearanceHeader.Options.UseFont = True
        Me.colprecobruto.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecobruto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecobruto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecobruto.Caption = "Preço Bruto"
        Me.colprecobruto.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprecobruto.DisplayFormat.FormatString = "n2"
        Me.colprecobruto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecobruto.FieldName = "precobruto"
        Me.colprecobruto.Name = "colprecobruto"
        Me.colprecobruto.Visible = True
        Me.colprecobruto.VisibleIndex = 3
        Me.colprecobruto.Width = 60
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.MaskSettings.Set("mask", "n2")
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'coldesconto
        '
        Me.coldesconto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto.AppearanceCell.Options.UseFont = True
        Me.coldesconto.AppearanceCell.Options.UseTextOptions = True
        Me.coldesconto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto.AppearanceHeader.Options.UseFont = True
        Me.coldesconto.AppearanceHeader.Options.UseTextOptions = True
        Me.coldesconto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldesconto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto.Caption = "Desconto"
        Me.coldesconto.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.coldesconto.DisplayFormat.FormatString = "n2"
        Me.coldesconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto.FieldName = "desconto"
        Me.coldesconto.Name = "coldesconto"
        Me.coldesconto.Visible = True
        Me.coldesconto.VisibleIndex = 4
        Me.coldesconto.Width = 60
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Preço Líquido"
        Me.colprecoliquido.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 5
        Me.colprecoliquido.Width = 54
        '
        'colP_icms_valor
        '
        Me.colP_icms_valor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_icms_valor.AppearanceCell.Options.UseFont = True
        Me.colP_icms_valor.AppearanceCell.Options.UseTextOptions = True
        Me.colP_icms_valor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_icms_valor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_icms_valor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_icms_valor.AppearanceHeader.Options.UseFont = True
        Me.colP_icms_valor.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_icms_valor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_icms_valor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_icms_valor.Caption = "Valor ICMS"
        Me.colP_icms_valor.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colP_icms_valor.DisplayFormat.FormatString = "n2"
        Me.colP_icms_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_icms_valor.FieldName = "P_icms_valor"
        Me.colP_icms_valor.Name = "colP_icms_valor"
        Me.colP_icms_valor.Visible = True
        Me.colP_icms_valor.VisibleIndex = 6
        Me.colP_icms_valor.Width = 56
        '
        'colP_ipi_valor
        '
        Me.colP_ipi_valor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_ipi_valor.AppearanceCell.Options.UseFont = True
        Me.colP_ipi_valor.AppearanceCell.Options.UseTextOptions = True
        Me.colP_ipi_valor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_ipi_valor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_ipi_valor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_ipi_valor.AppearanceHeader.Options.UseFont = True
        Me.colP_ipi_valor.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_ipi_valor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_ipi_valor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_ipi_valor.Caption = "Valor IPI"
        Me.colP_ipi_valor.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colP_ipi_valor.DisplayFormat.FormatString = "n2"
        Me.colP_ipi_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_ipi_valor.FieldName = "P_ipi_valor"
        Me.colP_ipi_valor.Name = "colP_ipi_valor"
        Me.colP_ipi_valor.Visible = True
        Me.colP_ipi_valor.VisibleIndex = 7
        Me.colP_ipi_valor.Width = 55
        '
        'colP_pis_valor
        '
        Me.colP_pis_valor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_pis_valor.AppearanceCell.Options.UseFont = True
        Me.colP_pis_valor.AppearanceCell.Options.UseTextOptions = True
        Me.colP_pis_valor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_pis_valor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_pis_valor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_pis_valor.AppearanceHeader.Options.UseFont = True
        Me.colP_pis_valor.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_pis_valor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_pis_valor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_pis_valor.Caption = "Valor PIS"
        Me.colP_pis_valor.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colP_pis_valor.DisplayFormat.FormatString = "n2"
        Me.colP_pis_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_pis_valor.FieldName = "P_pis_valor"
        Me.colP_pis_valor.Name = "colP_pis_valor"
        Me.colP_pis_valor.Visible = True
        Me.colP_pis_valor.VisibleIndex = 8
        Me.colP_pis_valor.Width = 55
        '
        'colP_cofins_valor
        '
        Me.colP_cofins_valor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_cofins_valor.AppearanceCell.Options.UseFont = True
        Me.colP_cofins_valor.AppearanceCell.Options.UseTextOptions = True
        Me.colP_cofins_valor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_cofins_valor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_cofins_valor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP_cofins_valor.AppearanceHeader.Options.UseFont = True
        Me.colP_cofins_valor.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_cofins_valor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colP_cofins_valor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colP_cofins_valor.Caption = "Valor COFINS"
        Me.colP_cofins_valor.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colP_cofins_valor.DisplayFormat.FormatString = "n2"
        Me.colP_cofins_valor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_cofins_valor.FieldName = "P_cofins_valor"
        Me.colP_cofins_valor.Name = "colP_cofins_valor"
        Me.colP_cofins_valor.Visible = True
        Me.colP_cofins_valor.VisibleIndex = 9
        Me.colP_cofins_valor.Width = 55
        '
        'colbaseicmsunitario
        '
        Me.colbaseicmsunitario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbaseicmsunitario.AppearanceCell.Options.UseFont = True
        Me.colbaseicmsunitario.AppearanceCell.Options.UseTextOptions = True
        Me.colbaseicmsunitario.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbaseicmsunitario.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbaseicmsunitario.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbaseicmsunitario.AppearanceHeader.Options.UseFont = True
        Me.colbaseicmsunitario.AppearanceHeader.Options.UseTextOptions = True
        Me.colbaseicmsunitario.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbaseicmsunitario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbaseicmsunitario.Caption = "Base ICMS Unitário"
        Me.colbaseicmsunitario.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colbaseicmsunitario.DisplayFormat.FormatString = "n2"
        Me.colbaseicmsunitario.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colbaseicmsunitario.FieldName = "baseicmsunitario"
        Me.colbaseicmsunitario.Name = "colbaseicmsunitario"
        Me.colbaseicmsunitario.Visible = True
        Me.colbaseicmsunitario.VisibleIndex = 10
        Me.colbaseicmsunitario.Width = 55
        '
        'colbaseicmstotal
        '
        Me.colbaseicmstotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbaseicmstotal.AppearanceCell.Options.UseFont = True
        Me.colbaseicmstotal.AppearanceCell.Options.UseTextOptions = True
        Me.colbaseicmstotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbaseicmstotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbaseicmstotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbaseicmstotal.AppearanceHeader.Options.UseFont = True
        Me.colbaseicmstotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colbaseicmstotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbaseicmstotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbaseicmstotal.Caption = "Base ICMS Total"
        Me.colbaseicmstotal.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colbaseicmstotal.DisplayFormat.FormatString = "n2"
        Me.colbaseicmstotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colbaseicmstotal.FieldName = "baseicmstotal"
        Me.colbaseicmstotal.Name = "colbaseicmstotal"
        Me.colbaseicmstotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "baseicmstotal", "{0:n2}")})
        Me.colbaseicmstotal.Visible = True
        Me.colbaseicmstotal.VisibleIndex = 11
        Me.colbaseicmstotal.Width = 67
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(97, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(901, 119)
        Me.GroupControl1.TabIndex = 20
        Me.GroupControl1.Text = "Dados da Nota"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.NfecabeceditarlivreBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(897, 95)
        Me.GridControl1.TabIndex = 20
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'NfecabeceditarlivreBindingSource
        '
        Me.NfecabeceditarlivreBindingSource.DataMember = "nfe_cabeceditarlivre"
        Me.NfecabeceditarlivreBindingSource.DataSource = Me.DsNFE
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltot_frete, Me.coltot_desconto, Me.coltot_produtos, Me.coltot_icms, Me.coltot_ipi, Me.coltot_pis, Me.coltot_cofins, Me.coltot_nota, Me.coltot_bc})
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = "CANCELADO"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total_estoque", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn3", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn4", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unb_qtdevenda", Nothing, "{0:n0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coltot_frete
        '
        Me.coltot_frete.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_frete.AppearanceCell.Options.UseFont = True
        Me.coltot_frete.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_frete.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_frete.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_frete.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_frete.AppearanceHeader.Options.UseFont = True
        Me.coltot_frete.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_frete.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_frete.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_frete.Caption = "Total Frete"
        Me.coltot_frete.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_frete.DisplayFormat.FormatString = "n2"
        Me.coltot_frete.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_frete.FieldName = "tot_frete"
        Me.coltot_frete.Name = "coltot_frete"
        Me.coltot_frete.Visible = True
        Me.coltot_frete.VisibleIndex = 0
        '
        'RepositoryItemCalcEdit3
        '
        Me.RepositoryItemCalcEdit3.AutoHeight = False
        Me.RepositoryItemCalcEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit3.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit3.MaskSettings.Set("mask", "n2")
        Me.RepositoryItemCalcEdit3.Name = "RepositoryItemCalcEdit3"
        '
        'coltot_desconto
        '
        Me.coltot_desconto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_desconto.AppearanceCell.Options.UseFont = True
        Me.coltot_desconto.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_desconto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_desconto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_desconto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_desconto.AppearanceHeader.Options.UseFont = True
        Me.coltot_desconto.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_desconto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_desconto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_desconto.Caption = "Total Desconto"
        Me.coltot_desconto.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_desconto.DisplayFormat.FormatString = "n2"
        Me.coltot_desconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_desconto.FieldName = "tot_desconto"
        Me.coltot_desconto.Name = "coltot_desconto"
        Me.coltot_desconto.Visible = True
        Me.coltot_desconto.VisibleIndex = 1
        '
        'coltot_produtos
        '
        Me.coltot_produtos.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_produtos.AppearanceCell.Options.UseFont = True
        Me.coltot_produtos.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_produtos.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_produtos.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_produtos.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_produtos.AppearanceHeader.Options.UseFont = True
        Me.coltot_produtos.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_produtos.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_produtos.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_produtos.Caption = "Total Produtos"
        Me.coltot_produtos.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_produtos.DisplayFormat.FormatString = "n2"
        Me.coltot_produtos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_produtos.FieldName = "tot_produtos"
        Me.coltot_produtos.Name = "coltot_produtos"
        Me.coltot_produtos.Visible = True
        Me.coltot_produtos.VisibleIndex = 2
        '
        'coltot_icms
        '
        Me.coltot_icms.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_icms.AppearanceCell.Options.UseFont = True
        Me.coltot_icms.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_icms.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_icms.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_icms.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_icms.AppearanceHeader.Options.UseFont = True
        Me.coltot_icms.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_icms.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_icms.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_icms.Caption = "Total ICMS"
        Me.coltot_icms.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_icms.DisplayFormat.FormatString = "n2"
        Me.coltot_icms.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_icms.FieldName = "tot_icms"
        Me.coltot_icms.Name = "coltot_icms"
        Me.coltot_icms.Visible = True
        Me.coltot_icms.VisibleIndex = 3
        '
        'coltot_ipi
        '
        Me.coltot_ipi.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_ipi.AppearanceCell.Options.UseFont = True
        Me.coltot_ipi.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_ipi.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_ipi.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_ipi.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_ipi.AppearanceHeader.Options.UseFont = True
        Me.coltot_ipi.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_ipi.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_ipi.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_ipi.Caption = "Total IPI"
        Me.coltot_ipi.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_ipi.DisplayFormat.FormatString = "n2"
        Me.coltot_ipi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_ipi.FieldName = "tot_ipi"
        Me.coltot_ipi.Name = "coltot_ipi"
        Me.coltot_ipi.Visible = True
        Me.coltot_ipi.VisibleIndex = 4
        '
        'coltot_pis
        '
        Me.coltot_pis.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_pis.AppearanceCell.Options.UseFont = True
        Me.coltot_pis.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_pis.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_pis.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_pis.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_pis.AppearanceHeader.Options.UseFont = True
        Me.coltot_pis.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_pis.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_pis.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_pis.Caption = "Total PIS"
        Me.coltot_pis.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_pis.DisplayFormat.FormatString = "n2"
        Me.coltot_pis.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_pis.FieldName = "tot_pis"
        Me.coltot_pis.Name = "coltot_pis"
        Me.coltot_pis.Visible = True
        Me.coltot_pis.VisibleIndex = 5
        '
        'coltot_cofins
        '
        Me.coltot_cofins.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_cofins.AppearanceCell.Options.UseFont = True
        Me.coltot_cofins.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_cofins.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_cofins.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_cofins.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_cofins.AppearanceHeader.Options.UseFont = True
        Me.coltot_cofins.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_cofins.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_cofins.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_cofins.Caption = "Total COFINS"
        Me.coltot_cofins.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_cofins.DisplayFormat.FormatString = "n2"
        Me.coltot_cofins.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_cofins.FieldName = "tot_cofins"
        Me.coltot_cofins.Name = "coltot_cofins"
        Me.coltot_cofins.Visible = True
        Me.coltot_cofins.VisibleIndex = 6
        '
        'coltot_nota
        '
        Me.coltot_nota.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_nota.AppearanceCell.Options.UseFont = True
        Me.coltot_nota.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_nota.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_nota.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_nota.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_nota.AppearanceHeader.Options.UseFont = True
        Me.coltot_nota.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_nota.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_nota.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_nota.Caption = "Total Nota"
        Me.coltot_nota.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_nota.DisplayFormat.FormatString = "n2"
        Me.coltot_nota.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_nota.FieldName = "tot_nota"
        Me.coltot_nota.Name = "coltot_nota"
        Me.coltot_nota.Visible = True
        Me.coltot_nota.VisibleIndex = 7
        '
        'coltot_bc
        '
        Me.coltot_bc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_bc.AppearanceCell.Options.UseFont = True
        Me.coltot_bc.AppearanceCell.Options.UseTextOptions = True
        Me.coltot_bc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_bc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_bc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltot_bc.AppearanceHeader.Options.UseFont = True
        Me.coltot_bc.AppearanceHeader.Options.UseTextOptions = True
        Me.coltot_bc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltot_bc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltot_bc.Caption = "Total Base ICMS"
        Me.coltot_bc.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.coltot_bc.DisplayFormat.FormatString = "n2"
        Me.coltot_bc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltot_bc.FieldName = "tot_bc"
        Me.coltot_bc.Name = "coltot_bc"
        Me.coltot_bc.Visible = True
        Me.coltot_bc.VisibleIndex = 8
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(97, 119)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(901, 551)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Dados dos Itens"
        '
        'frmNFE_EditarValoresLivre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmNFE_EditarValoresLivre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Editar Valores"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfeitenseditarlivreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfecabeceditarlivreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSalvar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents NfeitenseditarlivreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsNFE As LordaNor.dsNFE
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigoproduto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricaoproduto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecobruto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents coldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_icms_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_ipi_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_pis_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_cofins_valor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbaseicmsunitario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbaseicmstotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents NfecabeceditarlivreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltot_frete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents coltot_desconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_produtos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_icms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_ipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_pis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_cofins As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_nota As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltot_bc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
End Class
