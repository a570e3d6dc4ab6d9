<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmControleAcesso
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmControleAcesso))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_tipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.UsuariotipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colativoloja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navConfigurar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCopiarAcesso = New DevExpress.XtraNavBar.NavBarItem()
        Me.navOpcoes = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariotipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.UsuarioBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(773, 670)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colcod_tipo, Me.colativo, Me.colativoloja})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldescricao, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Nome"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 197
        '
        'colcod_tipo
        '
        Me.colcod_tipo.Caption = "Tipo de Usuário"
        Me.colcod_tipo.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_tipo.FieldName = "cod_tipo"
        Me.colcod_tipo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_tipo.Name = "colcod_tipo"
        Me.colcod_tipo.OptionsColumn.AllowEdit = False
        Me.colcod_tipo.OptionsColumn.AllowFocus = False
        Me.colcod_tipo.Visible = True
        Me.colcod_tipo.VisibleIndex = 1
        Me.colcod_tipo.Width = 195
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Usuário", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.UsuariotipoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'UsuariotipoBindingSource
        '
        Me.UsuariotipoBindingSource.DataMember = "usuario_tipo"
        Me.UsuariotipoBindingSource.DataSource = Me.DsLogin
        '
        'colativo
        '
        Me.colativo.AppearanceCell.Options.UseTextOptions = True
        Me.colativo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativo.AppearanceHeader.Options.UseTextOptions = True
        Me.colativo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativo.Caption = "Status na Rede"
        Me.colativo.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colativo.FieldName = "ativo"
        Me.colativo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colativo.Name = "colativo"
        Me.colativo.OptionsColumn.AllowEdit = False
        Me.colativo.OptionsColumn.AllowFocus = False
        Me.colativo.Visible = True
        Me.colativo.VisibleIndex = 2
        Me.colativo.Width = 108
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colativoloja
        '
        Me.colativoloja.AppearanceCell.Options.UseTextOptions = True
        Me.colativoloja.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativoloja.AppearanceHeader.Options.UseTextOptions = True
        Me.colativoloja.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colativoloja.Caption = "Status na Loja"
        Me.colativoloja.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colativoloja.FieldName = "ativoloja"
        Me.colativoloja.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colativoloja.Name = "colativoloja"
        Me.colativoloja.OptionsColumn.AllowEdit = False
        Me.colativoloja.OptionsColumn.AllowFocus = False
        Me.colativoloja.Visible = True
        Me.colativoloja.VisibleIndex = 3
        Me.colativoloja.Width = 122
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navConfigurar, Me.navSair, Me.navCopiarAcesso, Me.navOpcoes})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 666)
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navConfigurar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navOpcoes), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCopiarAcesso), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navConfigurar
        '
        Me.navConfigurar.Appearance.Options.UseTextOptions = True
        Me.navConfigurar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navConfigurar.Caption = "Configurar Acesso"
        Me.navConfigurar.ImageOptions.SvgImage = CType(resources.GetObject("navConfigurar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navConfigurar.Name = "navConfigurar"
        Me.navConfigurar.Tag = "600180010"
        '
        'navCopiarAcesso
        '
        Me.navCopiarAcesso.Appearance.Options.UseTextOptions = True
        Me.navCopiarAcesso.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navCopiarAcesso.Caption = "Copiar de outro Usuário"
        Me.navCopiarAcesso.ImageOptions.SvgImage = CType(resources.GetObject("navCopiarAcesso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCopiarAcesso.Name = "navCopiarAcesso"
        Me.navCopiarAcesso.Tag = "600180020"
        '
        'navOpcoes
        '
        Me.navOpcoes.Appearance.Options.UseTextOptions = True
        Me.navOpcoes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navOpcoes.Caption = "Opções Bloqueadas"
        Me.navOpcoes.ImageOptions.SvgImage = CType(resources.GetObject("navOpcoes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navOpcoes.Name = "navOpcoes"
        Me.navOpcoes.Tag = "600180030"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.NavBarControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(125, 670)
        Me.PanelControl1.TabIndex = 6
        '
        'frmControleAcesso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmControleAcesso"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Controle de Acesso"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariotipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsLogin As LordaNor.dsLogin
    Friend WithEvents UsuarioBindingSource As BindingSource
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_tipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativoloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents UsuariotipoBindingSource As BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents StatusgeralBindingSource As BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navConfigurar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCopiarAcesso As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navOpcoes As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
