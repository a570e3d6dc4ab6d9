<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGerenciarLicencas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGerenciarLicencas))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.LicencasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemuso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colnlicenca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtinicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestacao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmaquina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navCancelarLicenca = New DevExpress.XtraNavBar.NavBarItem()
        Me.navValidar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAprovar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFecharLoja = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAtualizar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navLiberarTodasLicencas = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.controleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.licencaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.navNovaLicença = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicencasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.licencaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LicencasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(127, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(855, 547)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LicencasBindingSource
        '
        Me.LicencasBindingSource.DataMember = "licencas"
        Me.LicencasBindingSource.DataSource = Me.DsLogin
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
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colemuso, Me.colnlicenca, Me.coldtinicio, Me.coldtfinal, Me.colestacao, Me.colmaquina, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 25
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Tipo de Licença"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 94
        '
        'colemuso
        '
        Me.colemuso.AppearanceCell.Options.UseTextOptions = True
        Me.colemuso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colemuso.AppearanceHeader.Options.UseTextOptions = True
        Me.colemuso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colemuso.Caption = "Ativada"
        Me.colemuso.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colemuso.FieldName = "emuso"
        Me.colemuso.Name = "colemuso"
        Me.colemuso.OptionsColumn.AllowEdit = False
        Me.colemuso.OptionsColumn.AllowFocus = False
        Me.colemuso.Visible = True
        Me.colemuso.VisibleIndex = 1
        Me.colemuso.Width = 58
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
        'colnlicenca
        '
        Me.colnlicenca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnlicenca.AppearanceCell.Options.UseFont = True
        Me.colnlicenca.AppearanceCell.Options.UseTextOptions = True
        Me.colnlicenca.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnlicenca.AppearanceHeader.Options.UseTextOptions = True
        Me.colnlicenca.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnlicenca.Caption = "Nº da Licença"
        Me.colnlicenca.FieldName = "nlicenca"
        Me.colnlicenca.Name = "colnlicenca"
        Me.colnlicenca.OptionsColumn.AllowEdit = False
        Me.colnlicenca.OptionsColumn.AllowFocus = False
        Me.colnlicenca.Visible = True
        Me.colnlicenca.VisibleIndex = 2
        Me.colnlicenca.Width = 104
        '
        'coldtinicio
        '
        Me.coldtinicio.AppearanceCell.Options.UseTextOptions = True
        Me.coldtinicio.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtinicio.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtinicio.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtinicio.Caption = "Início Utilização"
        Me.coldtinicio.FieldName = "dtinicio"
        Me.coldtinicio.Name = "coldtinicio"
        Me.coldtinicio.OptionsColumn.AllowEdit = False
        Me.coldtinicio.OptionsColumn.AllowFocus = False
        Me.coldtinicio.Visible = True
        Me.coldtinicio.VisibleIndex = 3
        Me.coldtinicio.Width = 96
        '
        'coldtfinal
        '
        Me.coldtfinal.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinal.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinal.Caption = "Final Utilização"
        Me.coldtfinal.FieldName = "dtfinal"
        Me.coldtfinal.Name = "coldtfinal"
        Me.coldtfinal.OptionsColumn.AllowEdit = False
        Me.coldtfinal.OptionsColumn.AllowFocus = False
        Me.coldtfinal.Visible = True
        Me.coldtfinal.VisibleIndex = 4
        Me.coldtfinal.Width = 95
        '
        'colestacao
        '
        Me.colestacao.Caption = "Estação"
        Me.colestacao.FieldName = "estacao"
        Me.colestacao.Name = "colestacao"
        Me.colestacao.OptionsColumn.AllowEdit = False
        Me.colestacao.OptionsColumn.AllowFocus = False
        Me.colestacao.Visible = True
        Me.colestacao.VisibleIndex = 5
        Me.colestacao.Width = 87
        '
        'colmaquina
        '
        Me.colmaquina.Caption = "Computador"
        Me.colmaquina.FieldName = "maquina"
        Me.colmaquina.Name = "colmaquina"
        Me.colmaquina.OptionsColumn.AllowEdit = False
        Me.colmaquina.OptionsColumn.AllowFocus = False
        Me.colmaquina.Visible = True
        Me.colmaquina.VisibleIndex = 6
        Me.colmaquina.Width = 197
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn1.Caption = "Aprovada Retaguarda"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn1.FieldName = "aprovada"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        Me.GridColumn1.Width = 92
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navCancelarLicenca, Me.navFecharLoja, Me.navValidar, Me.navAprovar, Me.navAtualizar, Me.navImprimir, Me.navLiberarTodasLicencas, Me.navNovaLicença})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 547)
        Me.NavBarControl1.TabIndex = 9
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelarLicenca), New DevExpress.XtraNavBar.NavBarItemLink(Me.navValidar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAprovar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFecharLoja), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAtualizar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navCancelarLicenca
        '
        Me.navCancelarLicenca.Appearance.Options.UseTextOptions = True
        Me.navCancelarLicenca.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navCancelarLicenca.Caption = "Cancelar Licença"
        Me.navCancelarLicenca.ImageOptions.SvgImage = CType(resources.GetObject("navCancelarLicenca.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelarLicenca.Name = "navCancelarLicenca"
        Me.navCancelarLicenca.Tag = "600100010"
        '
        'navValidar
        '
        Me.navValidar.Appearance.Options.UseTextOptions = True
        Me.navValidar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navValidar.Caption = "Validar Licença"
        Me.navValidar.ImageOptions.SvgImage = CType(resources.GetObject("navValidar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navValidar.Name = "navValidar"
        Me.navValidar.Visible = False
        '
        'navAprovar
        '
        Me.navAprovar.Appearance.Options.UseTextOptions = True
        Me.navAprovar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navAprovar.Caption = "Aprovar Licença"
        Me.navAprovar.ImageOptions.SvgImage = CType(resources.GetObject("navAprovar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAprovar.Name = "navAprovar"
        Me.navAprovar.Tag = "600100020"
        '
        'navFecharLoja
        '
        Me.navFecharLoja.Appearance.Options.UseTextOptions = True
        Me.navFecharLoja.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navFecharLoja.Caption = "Fechar Loja"
        Me.navFecharLoja.ImageOptions.SvgImage = CType(resources.GetObject("navFecharLoja.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFecharLoja.Name = "navFecharLoja"
        Me.navFecharLoja.Tag = "600100030"
        '
        'navAtualizar
        '
        Me.navAtualizar.Appearance.Options.UseTextOptions = True
        Me.navAtualizar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navAtualizar.Caption = "Atualizar"
        Me.navAtualizar.ImageOptions.SvgImage = CType(resources.GetObject("navAtualizar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAtualizar.Name = "navAtualizar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Administrativo"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navLiberarTodasLicencas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navNovaLicença)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'navLiberarTodasLicencas
        '
        Me.navLiberarTodasLicencas.Appearance.Options.UseTextOptions = True
        Me.navLiberarTodasLicencas.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navLiberarTodasLicencas.Caption = "Liberar Todas Licenças"
        Me.navLiberarTodasLicencas.ImageOptions.SvgImage = CType(resources.GetObject("navLiberarTodasLicencas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLiberarTodasLicencas.Name = "navLiberarTodasLicencas"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(849, 57)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Loja"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Size = New System.Drawing.Size(845, 33)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "LabelControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.NavBarControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 61)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 551)
        Me.PanelControl1.TabIndex = 12
        '
        'controleBindingSource
        '
        Me.controleBindingSource.DataMember = "controle"
        Me.controleBindingSource.DataSource = Me.DsLogin
        '
        'licencaBindingSource
        '
        Me.licencaBindingSource.DataMember = "licenca"
        Me.licencaBindingSource.DataSource = Me.DsLogin
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(984, 61)
        Me.PanelControl2.TabIndex = 13
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(851, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(131, 57)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "Sigla da Loja"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Size = New System.Drawing.Size(127, 33)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "LabelControl2"
        '
        'navNovaLicença
        '
        Me.navNovaLicença.Appearance.Options.UseTextOptions = True
        Me.navNovaLicença.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navNovaLicença.Caption = "Cadastrar Nova Licença"
        Me.navNovaLicença.ImageOptions.SvgImage = CType(resources.GetObject("navNovaLicença.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navNovaLicença.Name = "navNovaLicença"
        '
        'frmGerenciarLicencas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 612)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmGerenciarLicencas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gerenciar Licenças"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicencasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.licencaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navCancelarLicenca As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navFecharLoja As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LicencasBindingSource As BindingSource
    Friend WithEvents DsLogin As dsLogin
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemuso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnlicenca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtinicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmaquina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents StatusgeralBindingSource As BindingSource
    Friend WithEvents controleBindingSource As BindingSource
    Friend WithEvents licencaBindingSource As BindingSource
    Friend WithEvents navValidar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents navAprovar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents navAtualizar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navLiberarTodasLicencas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navNovaLicença As DevExpress.XtraNavBar.NavBarItem
End Class
