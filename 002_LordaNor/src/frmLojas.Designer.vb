<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLojas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLojas))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrazao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsiglaloja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navBar1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSelecionar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navIncluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navExcluir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navBloqueioTransferencia = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLogoTipo = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSMS = New DevExpress.XtraNavBar.NavBarItem()
        Me.navLiberacaoPedido = New DevExpress.XtraNavBar.NavBarItem()
        Me.navEstabelecimentos = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.navDetalhes = New DevExpress.XtraNavBar.NavBarItem()
        Me.navInventarioInicial = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRPE = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LojaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(125, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(859, 662)
        Me.GridControl1.TabIndex = 0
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
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.colrazao, Me.colsiglaloja, Me.colativo, Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 27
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
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 123
        '
        'colrazao
        '
        Me.colrazao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrazao.AppearanceCell.Options.UseFont = True
        Me.colrazao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrazao.AppearanceHeader.Options.UseFont = True
        Me.colrazao.Caption = "Razão Social"
        Me.colrazao.FieldName = "razao"
        Me.colrazao.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colrazao.Name = "colrazao"
        Me.colrazao.OptionsColumn.AllowEdit = False
        Me.colrazao.OptionsColumn.AllowFocus = False
        Me.colrazao.Visible = True
        Me.colrazao.VisibleIndex = 1
        Me.colrazao.Width = 358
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
        Me.colsiglaloja.VisibleIndex = 2
        Me.colsiglaloja.Width = 63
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
        Me.colativo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colativo.Caption = "Status Comunicação"
        Me.colativo.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colativo.FieldName = "ativo"
        Me.colativo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colativo.Name = "colativo"
        Me.colativo.OptionsColumn.AllowEdit = False
        Me.colativo.OptionsColumn.AllowFocus = False
        Me.colativo.Visible = True
        Me.colativo.VisibleIndex = 3
        Me.colativo.Width = 103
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
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Status Retaguarda"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn1.FieldName = "ativoretaguarda"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 105
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Inventário Inicial"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn2.FieldName = "inventario_inicial"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 89
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sim_nao", "Inventário Inicial", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "sim_nao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navBar1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navBar1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navIncluir, Me.navAlterar, Me.navExcluir, Me.navSair, Me.navDetalhes, Me.navSelecionar, Me.navInventarioInicial, Me.navBloqueioTransferencia, Me.navLogoTipo, Me.navSMS, Me.navLiberacaoPedido, Me.navEstabelecimentos, Me.navRPE})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 125
        Me.NavBarControl1.Size = New System.Drawing.Size(125, 662)
        Me.NavBarControl1.TabIndex = 22
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navBar1
        '
        Me.navBar1.Caption = "Home"
        Me.navBar1.Expanded = True
        Me.navBar1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSelecionar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navIncluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navExcluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navBloqueioTransferencia), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLogoTipo), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSMS), New DevExpress.XtraNavBar.NavBarItemLink(Me.navLiberacaoPedido), New DevExpress.XtraNavBar.NavBarItemLink(Me.navEstabelecimentos), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRPE), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navBar1.Name = "navBar1"
        '
        'navSelecionar
        '
        Me.navSelecionar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navSelecionar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.navSelecionar.Appearance.Options.UseFont = True
        Me.navSelecionar.Appearance.Options.UseForeColor = True
        Me.navSelecionar.Appearance.Options.UseTextOptions = True
        Me.navSelecionar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSelecionar.Caption = "Selecionar Loja"
        Me.navSelecionar.ImageOptions.SvgImage = CType(resources.GetObject("navSelecionar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSelecionar.Name = "navSelecionar"
        '
        'navIncluir
        '
        Me.navIncluir.Appearance.Options.UseTextOptions = True
        Me.navIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navIncluir.Caption = "Incluir"
        Me.navIncluir.ImageOptions.SvgImage = CType(resources.GetObject("navIncluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navIncluir.Name = "navIncluir"
        Me.navIncluir.Tag = "500100010"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Alterar"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        Me.navAlterar.Tag = "500100020"
        '
        'navExcluir
        '
        Me.navExcluir.Appearance.Options.UseTextOptions = True
        Me.navExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navExcluir.Caption = "Excluir"
        Me.navExcluir.ImageOptions.SvgImage = CType(resources.GetObject("navExcluir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navExcluir.Name = "navExcluir"
        Me.navExcluir.Tag = "500100030"
        '
        'navBloqueioTransferencia
        '
        Me.navBloqueioTransferencia.Appearance.Options.UseTextOptions = True
        Me.navBloqueioTransferencia.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navBloqueioTransferencia.Caption = "Bloqueio de Transferência"
        Me.navBloqueioTransferencia.ImageOptions.SvgImage = CType(resources.GetObject("navBloqueioTransferencia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navBloqueioTransferencia.Name = "navBloqueioTransferencia"
        Me.navBloqueioTransferencia.Tag = "500100050"
        '
        'navLogoTipo
        '
        Me.navLogoTipo.Appearance.Options.UseTextOptions = True
        Me.navLogoTipo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLogoTipo.Caption = "Logotipo"
        Me.navLogoTipo.ImageOptions.SvgImage = CType(resources.GetObject("navLogoTipo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLogoTipo.Name = "navLogoTipo"
        Me.navLogoTipo.Tag = "500100060"
        '
        'navSMS
        '
        Me.navSMS.Appearance.Options.UseTextOptions = True
        Me.navSMS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSMS.Caption = "Configurações de SMS"
        Me.navSMS.ImageOptions.SvgImage = CType(resources.GetObject("navSMS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSMS.Name = "navSMS"
        Me.navSMS.Tag = "500100070"
        '
        'navLiberacaoPedido
        '
        Me.navLiberacaoPedido.Appearance.Options.UseTextOptions = True
        Me.navLiberacaoPedido.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navLiberacaoPedido.Caption = "Liberação de Pedido"
        Me.navLiberacaoPedido.ImageOptions.SvgImage = CType(resources.GetObject("navLiberacaoPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLiberacaoPedido.Name = "navLiberacaoPedido"
        Me.navLiberacaoPedido.Tag = "500100080"
        '
        'navEstabelecimentos
        '
        Me.navEstabelecimentos.Appearance.Options.UseTextOptions = True
        Me.navEstabelecimentos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEstabelecimentos.Caption = "Códigos para Conciliação"
        Me.navEstabelecimentos.ImageOptions.SvgImage = CType(resources.GetObject("navEstabelecimentos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEstabelecimentos.Name = "navEstabelecimentos"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'navDetalhes
        '
        Me.navDetalhes.Appearance.Options.UseTextOptions = True
        Me.navDetalhes.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navDetalhes.Caption = "Detalhes"
        Me.navDetalhes.ImageOptions.SmallImage = My.Resources.Resources._05_13
        Me.navDetalhes.Name = "navDetalhes"
        '
        'navInventarioInicial
        '
        Me.navInventarioInicial.Appearance.Options.UseTextOptions = True
        Me.navInventarioInicial.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navInventarioInicial.Caption = "Inventário Inicial"
        Me.navInventarioInicial.ImageOptions.SmallImage = My.Resources.Resources._02_65
        Me.navInventarioInicial.Name = "navInventarioInicial"
        Me.navInventarioInicial.Tag = "500100040"
        '
        'navRPE
        '
        Me.navRPE.Appearance.Options.UseTextOptions = True
        Me.navRPE.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navRPE.Caption = "Configurar Cartão Próprio"
        Me.navRPE.ImageOptions.SvgImage = CType(resources.GetObject("navRPE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navRPE.Name = "navRPE"
        '
        'frmLojas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmLojas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lojas"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colfantasia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrazao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsiglaloja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents StatusgeralBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navBar1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSelecionar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navIncluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navExcluir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navDetalhes As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents navInventarioInicial As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBloqueioTransferencia As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLogoTipo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSMS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navLiberacaoPedido As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navEstabelecimentos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navRPE As DevExpress.XtraNavBar.NavBarItem
End Class
