<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCB_InstanciasWA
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCB_InstanciasWA))
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.DsCashBack = New LordaNor.dsCashBack()
        Me.CbwaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbwaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CbwaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(121, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(416, 441)
        Me.GridControl2.TabIndex = 15
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn4})
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = "N"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.Caption = "Descrição"
        Me.GridColumn2.FieldName = "descricao"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 201
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Fone"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn4.FieldName = "fonekey"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 211
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navIncluir, Me.navAlterar, Me.navExcluir})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 441)
        Me.NavBarControl1.TabIndex = 16
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'DsCashBack
        '
        Me.DsCashBack.DataSetName = "dsCashBack"
        Me.DsCashBack.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CbwaBindingSource
        '
        Me.CbwaBindingSource.DataMember = "cb_wa"
        Me.CbwaBindingSource.DataSource = Me.DsCashBack
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Alterar"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        '
        'frmCB_InstanciasWA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 441)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCB_InstanciasWA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Instâncias de Whatsapp"
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbwaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CbwaBindingSource As BindingSource
    Friend WithEvents DsCashBack As dsCashBack
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
End Class
