<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLojasLicencas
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
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLojasLicencas))
            Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
            Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
            Me.navStatus = New DevExpress.XtraNavBar.NavBarItem()
            Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
            Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
            Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
            Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.DsCadastros = New LordaNor.dsCadastros()
            Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.colsiglaloja = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colrazao = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
            Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
            Me.coldeposito = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
            CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'NavBarControl1
            '
            Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
            Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
            Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
            Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navStatus, Me.NavBarItem2})
            Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
            Me.NavBarControl1.Name = "NavBarControl1"
            Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
            Me.NavBarControl1.Size = New System.Drawing.Size(125, 662)
            Me.NavBarControl1.TabIndex = 7
            Me.NavBarControl1.Text = "NavBarControl1"
            Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
            '
            'NavBarGroup1
            '
            Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
            Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            Me.NavBarGroup1.Caption = "Home"
            Me.NavBarGroup1.Expanded = True
            Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
            Me.NavBarGroup1.Name = "NavBarGroup1"
            '
            'navStatus
            '
            Me.navStatus.Appearance.Options.UseTextOptions = True
            Me.navStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            Me.navStatus.Caption = "Ativar Loja"
            Me.navStatus.ImageOptions.SvgImage = CType(resources.GetObject("navStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
            Me.navStatus.Name = "navStatus"
            '
            'NavBarItem2
            '
            Me.NavBarItem2.Appearance.Options.UseTextOptions = True
            Me.NavBarItem2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            Me.NavBarItem2.Caption = "Gerenciar Licenças"
            Me.NavBarItem2.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
            Me.NavBarItem2.Name = "NavBarItem2"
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
            Me.GridControl1.DataSource = Me.LojaBindingSource
            Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.GridControl1.Location = New System.Drawing.Point(125, 0)
            Me.GridControl1.MainView = Me.GridView1
            Me.GridControl1.Name = "GridControl1"
            Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit4})
            Me.GridControl1.Size = New System.Drawing.Size(759, 662)
            Me.GridControl1.TabIndex = 8
            Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
            'GridView1
            '
            Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
            Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
            Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
            Me.GridView1.Appearance.GroupRow.Options.UseFont = True
            Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
            Me.GridView1.ColumnPanelRowHeight = 30
            Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colsiglaloja, Me.colfantasia, Me.colrazao, Me.colativo, Me.coldeposito})
            Me.GridView1.GridControl = Me.GridControl1
            Me.GridView1.GroupRowHeight = 28
            Me.GridView1.Name = "GridView1"
            Me.GridView1.OptionsDetail.EnableMasterViewMode = False
            Me.GridView1.OptionsView.ShowAutoFilterRow = True
            Me.GridView1.OptionsView.ShowDetailButtons = False
            Me.GridView1.OptionsView.ShowGroupPanel = False
            Me.GridView1.RowHeight = 25
            '
            'colsiglaloja
            '
            Me.colsiglaloja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colsiglaloja.AppearanceCell.Options.UseFont = True
            Me.colsiglaloja.AppearanceCell.Options.UseTextOptions = True
            Me.colsiglaloja.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.colsiglaloja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colsiglaloja.AppearanceHeader.Options.UseFont = True
            Me.colsiglaloja.AppearanceHeader.Options.UseTextOptions = True
            Me.colsiglaloja.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.colsiglaloja.Caption = "Sigla"
            Me.colsiglaloja.FieldName = "siglaloja"
            Me.colsiglaloja.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            Me.colsiglaloja.Name = "colsiglaloja"
            Me.colsiglaloja.OptionsColumn.AllowEdit = False
            Me.colsiglaloja.OptionsColumn.AllowFocus = False
            Me.colsiglaloja.Visible = True
            Me.colsiglaloja.VisibleIndex = 0
            Me.colsiglaloja.Width = 53
            '
            'colfantasia
            '
            Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colfantasia.AppearanceCell.Options.UseFont = True
            Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colfantasia.AppearanceHeader.Options.UseFont = True
            Me.colfantasia.Caption = "Fantasia"
            Me.colfantasia.FieldName = "fantasia"
            Me.colfantasia.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            Me.colfantasia.Name = "colfantasia"
            Me.colfantasia.OptionsColumn.AllowEdit = False
            Me.colfantasia.OptionsColumn.AllowFocus = False
            Me.colfantasia.Visible = True
            Me.colfantasia.VisibleIndex = 1
            Me.colfantasia.Width = 128
            '
            'colrazao
            '
            Me.colrazao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colrazao.AppearanceCell.Options.UseFont = True
            Me.colrazao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colrazao.AppearanceHeader.Options.UseFont = True
            Me.colrazao.Caption = "Razão"
            Me.colrazao.FieldName = "razao"
            Me.colrazao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            Me.colrazao.Name = "colrazao"
            Me.colrazao.OptionsColumn.AllowEdit = False
            Me.colrazao.OptionsColumn.AllowFocus = False
            Me.colrazao.Visible = True
            Me.colrazao.VisibleIndex = 2
            Me.colrazao.Width = 404
            '
            'colativo
            '
            Me.colativo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colativo.AppearanceCell.Options.UseFont = True
            Me.colativo.AppearanceCell.Options.UseTextOptions = True
            Me.colativo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.colativo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.colativo.AppearanceHeader.Options.UseFont = True
            Me.colativo.AppearanceHeader.Options.UseTextOptions = True
            Me.colativo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.colativo.Caption = "Status"
            Me.colativo.ColumnEdit = Me.RepositoryItemLookUpEdit1
            Me.colativo.FieldName = "ativo"
            Me.colativo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            Me.colativo.Name = "colativo"
            Me.colativo.OptionsColumn.AllowEdit = False
            Me.colativo.OptionsColumn.AllowFocus = False
            Me.colativo.Visible = True
            Me.colativo.VisibleIndex = 3
            Me.colativo.Width = 70
            '
            'RepositoryItemLookUpEdit1
            '
            Me.RepositoryItemLookUpEdit1.AutoHeight = False
            Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
            Me.RepositoryItemLookUpEdit1.DataSource = Me.StatusgeralBindingSource
            Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
            Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
            Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
            '
            'StatusgeralBindingSource
            '
            Me.StatusgeralBindingSource.DataMember = "status_geral"
            Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
            '
            'coldeposito
            '
            Me.coldeposito.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.coldeposito.AppearanceCell.Options.UseFont = True
            Me.coldeposito.AppearanceCell.Options.UseTextOptions = True
            Me.coldeposito.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.coldeposito.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.coldeposito.AppearanceHeader.Options.UseFont = True
            Me.coldeposito.AppearanceHeader.Options.UseTextOptions = True
            Me.coldeposito.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.coldeposito.Caption = "Depósito"
            Me.coldeposito.ColumnEdit = Me.RepositoryItemLookUpEdit4
            Me.coldeposito.FieldName = "deposito"
            Me.coldeposito.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
            Me.coldeposito.Name = "coldeposito"
            Me.coldeposito.OptionsColumn.AllowEdit = False
            Me.coldeposito.OptionsColumn.AllowFocus = False
            Me.coldeposito.Visible = True
            Me.coldeposito.VisibleIndex = 4
            Me.coldeposito.Width = 72
            '
            'RepositoryItemLookUpEdit4
            '
            Me.RepositoryItemLookUpEdit4.AutoHeight = False
            Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sim_nao", "Depósito", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
            Me.RepositoryItemLookUpEdit4.DataSource = Me.StatusgeralBindingSource
            Me.RepositoryItemLookUpEdit4.DisplayMember = "sim_nao"
            Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
            Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
            '
            'frmLojasLicencas
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(884, 662)
            Me.Controls.Add(Me.GridControl1)
            Me.Controls.Add(Me.NavBarControl1)
            Me.IconOptions.ShowIcon = False
            Me.Name = "frmLojasLicencas"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "Geranciamento de Licenças"
            CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colsiglaloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldeposito As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents StatusgeralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
End Class
