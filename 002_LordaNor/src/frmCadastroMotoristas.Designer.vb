<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroMotoristas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroMotoristas))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TransferenciamotoristaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTransferencia = New LordaNor.dsTransferencia()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferenciamotoristaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTransferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TransferenciamotoristaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(389, 512)
        Me.GridControl1.TabIndex = 16
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'TransferenciamotoristaBindingSource
        '
        Me.TransferenciamotoristaBindingSource.DataMember = "transferencia_motorista"
        Me.TransferenciamotoristaBindingSource.DataSource = Me.DsTransferencia
        '
        'DsTransferencia
        '
        Me.DsTransferencia.DataSetName = "dsTransferencia"
        Me.DsTransferencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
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
        Me.coldescricao.Width = 266
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn1.FieldName = "ativo"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 100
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
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navIncluir, Me.navSair, Me.navAlterar, Me.navExcluir, Me.navStatus})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 512)
        Me.NavBarControl1.TabIndex = 34
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Home"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navStatus), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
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
        'navStatus
        '
        Me.navStatus.Appearance.Options.UseTextOptions = True
        Me.navStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navStatus.Caption = "Status"
        Me.navStatus.ImageOptions.SvgImage = CType(resources.GetObject("navStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navStatus.Name = "navStatus"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmCadastroMotoristas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 512)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCadastroMotoristas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cadastro de Motoristas"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferenciamotoristaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTransferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsTransferencia As LordaNor.dsTransferencia
    Friend WithEvents TransferenciamotoristaBindingSource As BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents StatusgeralBindingSource As BindingSource
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
End Class
