<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_ComunicaProduto
    Inherits DevExpress.XtraEditors.XtraForm

    'O Windows Form Designer requer o seguinte procedimento
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_ComunicaProduto))
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navComunicar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.FilaprodutoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprodutomp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colenviado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.FilaenviadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.optSoFotos = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilaprodutoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilaenviadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.optSoFotos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navComunicar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 132
        Me.NavBarControl1.Size = New System.Drawing.Size(132, 601)
        Me.NavBarControl1.TabIndex = 22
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
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navComunicar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navComunicar
        '
        Me.navComunicar.Appearance.Options.UseTextOptions = True
        Me.navComunicar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navComunicar.Caption = "Comunicar"
        Me.navComunicar.ImageOptions.SvgImage = CType(resources.GetObject("navComunicar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navComunicar.Name = "navComunicar"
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
        Me.GridControl1.DataSource = Me.FilaprodutoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(136, 42)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(848, 619)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'FilaprodutoBindingSource
        '
        Me.FilaprodutoBindingSource.DataMember = "fila_produto"
        Me.FilaprodutoBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca, Me.colprodutomp, Me.colenviado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colmarca
        '
        Me.colmarca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca.AppearanceCell.Options.UseFont = True
        Me.colmarca.AppearanceCell.Options.UseTextOptions = True
        Me.colmarca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca.AppearanceHeader.Options.UseFont = True
        Me.colmarca.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.OptionsColumn.AllowFocus = False
        Me.colmarca.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 0
        Me.colmarca.Width = 147
        '
        'colprodutomp
        '
        Me.colprodutomp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprodutomp.AppearanceCell.Options.UseFont = True
        Me.colprodutomp.AppearanceCell.Options.UseTextOptions = True
        Me.colprodutomp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprodutomp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprodutomp.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprodutomp.AppearanceHeader.Options.UseFont = True
        Me.colprodutomp.AppearanceHeader.Options.UseTextOptions = True
        Me.colprodutomp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprodutomp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprodutomp.Caption = "Produto"
        Me.colprodutomp.FieldName = "produtomp"
        Me.colprodutomp.Name = "colprodutomp"
        Me.colprodutomp.OptionsColumn.AllowEdit = False
        Me.colprodutomp.OptionsColumn.AllowFocus = False
        Me.colprodutomp.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colprodutomp.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "produtomp", "{0}")})
        Me.colprodutomp.Visible = True
        Me.colprodutomp.VisibleIndex = 1
        Me.colprodutomp.Width = 423
        '
        'colenviado
        '
        Me.colenviado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colenviado.AppearanceCell.Options.UseFont = True
        Me.colenviado.AppearanceCell.Options.UseTextOptions = True
        Me.colenviado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colenviado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colenviado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colenviado.AppearanceHeader.Options.UseFont = True
        Me.colenviado.AppearanceHeader.Options.UseTextOptions = True
        Me.colenviado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colenviado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colenviado.Caption = "Status Envio"
        Me.colenviado.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colenviado.FieldName = "enviado"
        Me.colenviado.Name = "colenviado"
        Me.colenviado.OptionsColumn.AllowEdit = False
        Me.colenviado.OptionsColumn.AllowFocus = False
        Me.colenviado.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colenviado.Visible = True
        Me.colenviado.VisibleIndex = 2
        Me.colenviado.Width = 142
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Envio", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.FilaenviadoBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'FilaenviadoBindingSource
        '
        Me.FilaenviadoBindingSource.DataMember = "fila_enviado"
        Me.FilaenviadoBindingSource.DataSource = Me.DsMarketplace
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProgressBarControl1.Location = New System.Drawing.Point(136, 0)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(848, 42)
        Me.ProgressBarControl1.TabIndex = 43
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.NavBarControl1)
        Me.PanelControl6.Controls.Add(Me.GroupControl37)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(136, 661)
        Me.PanelControl6.TabIndex = 44
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl37.Controls.Add(Me.optSoFotos)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl37.Location = New System.Drawing.Point(2, 603)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(132, 56)
        Me.GroupControl37.TabIndex = 23
        Me.GroupControl37.Text = "Velmerex - Só Fotos"
        '
        'optSoFotos
        '
        Me.optSoFotos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSoFotos.Location = New System.Drawing.Point(2, 22)
        Me.optSoFotos.Name = "optSoFotos"
        Me.optSoFotos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSoFotos.Properties.Appearance.Options.UseFont = True
        Me.optSoFotos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optSoFotos.Size = New System.Drawing.Size(128, 32)
        Me.optSoFotos.TabIndex = 4
        '
        'frmMP_ComunicaProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_ComunicaProduto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comunicação de Produtos"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilaprodutoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilaenviadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.optSoFotos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navComunicar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FilaprodutoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMarketplace As LordaNor.dsMarketplace
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutomp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colenviado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents FilaenviadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl37 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optSoFotos As DevExpress.XtraEditors.RadioGroup
End Class
