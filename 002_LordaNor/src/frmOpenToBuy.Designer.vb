<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenToBuy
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
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpenToBuy))
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdUsuario = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdQtd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdValor = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.OpenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConsultas = New LordaNor.dsConsultas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colgrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcategoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.coleatualcusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleatualqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvatualqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvanterior = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvanteriorqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvprojetada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvprojetadaqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedidos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedidosqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleatualcusto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleatualqtd2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleanteriorcusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coleanteriorqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcancelarcomprar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcancelarcompraqtd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.cmdUsuario)
        Me.GroupControl8.Controls.Add(Me.cmdQtd)
        Me.GroupControl8.Controls.Add(Me.cmdValor)
        Me.GroupControl8.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Salvar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl8.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl8.Location = New System.Drawing.Point(2, 555)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(204, 71)
        Me.GroupControl8.TabIndex = 7
        Me.GroupControl8.Text = "Tipo de Layout"
        '
        'cmdUsuario
        '
        Me.cmdUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUsuario.Appearance.Options.UseFont = True
        Me.cmdUsuario.Appearance.Options.UseTextOptions = True
        Me.cmdUsuario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdUsuario.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdUsuario.Location = New System.Drawing.Point(141, 22)
        Me.cmdUsuario.Name = "cmdUsuario"
        Me.cmdUsuario.Size = New System.Drawing.Size(61, 47)
        Me.cmdUsuario.TabIndex = 2
        Me.cmdUsuario.Text = "Usuário"
        '
        'cmdQtd
        '
        Me.cmdQtd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQtd.Appearance.Options.UseFont = True
        Me.cmdQtd.Appearance.Options.UseTextOptions = True
        Me.cmdQtd.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdQtd.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdQtd.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdQtd.Location = New System.Drawing.Point(62, 22)
        Me.cmdQtd.Name = "cmdQtd"
        Me.cmdQtd.Size = New System.Drawing.Size(79, 47)
        Me.cmdQtd.TabIndex = 1
        Me.cmdQtd.Text = "Quantidade"
        '
        'cmdValor
        '
        Me.cmdValor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdValor.Appearance.Options.UseFont = True
        Me.cmdValor.Appearance.Options.UseTextOptions = True
        Me.cmdValor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdValor.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdValor.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdValor.Location = New System.Drawing.Point(2, 22)
        Me.cmdValor.Name = "cmdValor"
        Me.cmdValor.Size = New System.Drawing.Size(60, 47)
        Me.cmdValor.TabIndex = 0
        Me.cmdValor.Text = "Valor"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Filtrar"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.cmbLoja)
        Me.GroupControl9.Controls.Add(Me.optLoja)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 57)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 87)
        Me.GroupControl9.TabIndex = 3
        Me.GroupControl9.Text = "Loja"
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
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLoja.Properties.Appearance.Options.UseFont = True
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        Me.optLoja.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.dtInicio)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 55)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Data Referência"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(6, 26)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 15
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "grupo"
        Me.GrupoBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "categoria"
        Me.CategoriaBindingSource.DataSource = Me.DsProduto
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 37
        Me.NavBarControl2.Text = "NavBarControl2"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 594
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        Me.NavBarGroup1.NavigationPaneVisible = False
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl8)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(208, 628)
        Me.PanelControl1.TabIndex = 8
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 208)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl3.TabIndex = 9
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(82, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "Imprimir"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Sair"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 144)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl2.TabIndex = 8
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.OpenBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(208, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(776, 661)
        Me.GridControl1.TabIndex = 38
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'OpenBindingSource
        '
        Me.OpenBindingSource.DataMember = "open"
        Me.OpenBindingSource.DataSource = Me.DsConsultas
        '
        'DsConsultas
        '
        Me.DsConsultas.DataSetName = "dsConsultas"
        Me.DsConsultas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colgrupo, Me.colcategoria, Me.coleatualcusto, Me.coleatualqtd, Me.colvatual, Me.colvatualqtd, Me.colvanterior, Me.colvanteriorqtd, Me.colvprojetada, Me.colvprojetadaqtd, Me.colpedidos, Me.colpedidosqtd, Me.coleatualcusto2, Me.coleatualqtd2, Me.coleanteriorcusto, Me.coleanteriorqtd, Me.colcancelarcomprar, Me.colcancelarcompraqtd})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.GroupRowHeight = 30
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualcusto", Me.coleatualcusto, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualqtd", Me.coleatualqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vatual", Me.colvatual, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vatualqtd", Me.colvatualqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vanterior", Me.colvanterior, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vanteriorqtd", Me.colvanteriorqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vprojetada", Me.colvprojetada, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vprojetadaqtd", Me.colvprojetadaqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedidos", Me.colpedidos, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedidosqtd", Me.colpedidosqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualcusto2", Me.coleatualcusto2, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualqtd2", Me.coleatualqtd2, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorcusto", Me.coleanteriorcusto, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorqtd", Me.coleanteriorqtd, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cancelarcomprar", Me.colcancelarcomprar, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cancelarcomprarqtd", Me.colcancelarcompraqtd, "{0:n0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colgrupo, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colgrupo
        '
        Me.colgrupo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgrupo.AppearanceCell.Options.UseFont = True
        Me.colgrupo.AppearanceCell.Options.UseTextOptions = True
        Me.colgrupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colgrupo.AppearanceHeader.Options.UseFont = True
        Me.colgrupo.AppearanceHeader.Options.UseTextOptions = True
        Me.colgrupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colgrupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colgrupo.Caption = "Grupo"
        Me.colgrupo.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colgrupo.FieldName = "grupo"
        Me.colgrupo.Name = "colgrupo"
        Me.colgrupo.OptionsColumn.AllowEdit = False
        Me.colgrupo.OptionsColumn.AllowFocus = False
        Me.colgrupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colgrupo.Visible = True
        Me.colgrupo.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.GrupoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'colcategoria
        '
        Me.colcategoria.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcategoria.AppearanceCell.Options.UseFont = True
        Me.colcategoria.AppearanceCell.Options.UseTextOptions = True
        Me.colcategoria.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcategoria.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcategoria.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcategoria.AppearanceHeader.Options.UseFont = True
        Me.colcategoria.AppearanceHeader.Options.UseTextOptions = True
        Me.colcategoria.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcategoria.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcategoria.Caption = "Categoria"
        Me.colcategoria.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcategoria.FieldName = "categoria"
        Me.colcategoria.Name = "colcategoria"
        Me.colcategoria.OptionsColumn.AllowEdit = False
        Me.colcategoria.OptionsColumn.AllowFocus = False
        Me.colcategoria.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcategoria.Visible = True
        Me.colcategoria.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Categoria", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.CategoriaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'coleatualcusto
        '
        Me.coleatualcusto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualcusto.AppearanceCell.Options.UseFont = True
        Me.coleatualcusto.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualcusto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualcusto.AppearanceHeader.Options.UseFont = True
        Me.coleatualcusto.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualcusto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto.Caption = "Estoque do Dia"
        Me.coleatualcusto.DisplayFormat.FormatString = "n2"
        Me.coleatualcusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualcusto.FieldName = "eatualcusto"
        Me.coleatualcusto.Name = "coleatualcusto"
        Me.coleatualcusto.OptionsColumn.AllowEdit = False
        Me.coleatualcusto.OptionsColumn.AllowFocus = False
        Me.coleatualcusto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualcusto", "{0:n2}")})
        Me.coleatualcusto.Visible = True
        Me.coleatualcusto.VisibleIndex = 1
        '
        'coleatualqtd
        '
        Me.coleatualqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualqtd.AppearanceCell.Options.UseFont = True
        Me.coleatualqtd.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualqtd.AppearanceHeader.Options.UseFont = True
        Me.coleatualqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualqtd.Caption = "Estoque do Dia"
        Me.coleatualqtd.DisplayFormat.FormatString = "n0"
        Me.coleatualqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualqtd.FieldName = "eatualqtd"
        Me.coleatualqtd.Name = "coleatualqtd"
        Me.coleatualqtd.OptionsColumn.AllowEdit = False
        Me.coleatualqtd.OptionsColumn.AllowFocus = False
        Me.coleatualqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualqtd", "{0:n0}")})
        Me.coleatualqtd.Visible = True
        Me.coleatualqtd.VisibleIndex = 2
        '
        'colvatual
        '
        Me.colvatual.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvatual.AppearanceCell.Options.UseFont = True
        Me.colvatual.AppearanceCell.Options.UseTextOptions = True
        Me.colvatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatual.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvatual.AppearanceHeader.Options.UseFont = True
        Me.colvatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colvatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatual.Caption = "Venda Atual"
        Me.colvatual.DisplayFormat.FormatString = "n2"
        Me.colvatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvatual.FieldName = "vatual"
        Me.colvatual.Name = "colvatual"
        Me.colvatual.OptionsColumn.AllowEdit = False
        Me.colvatual.OptionsColumn.AllowFocus = False
        Me.colvatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vatual", "{0:n2}")})
        Me.colvatual.Visible = True
        Me.colvatual.VisibleIndex = 3
        '
        'colvatualqtd
        '
        Me.colvatualqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvatualqtd.AppearanceCell.Options.UseFont = True
        Me.colvatualqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colvatualqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatualqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatualqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvatualqtd.AppearanceHeader.Options.UseFont = True
        Me.colvatualqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colvatualqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvatualqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvatualqtd.Caption = "Venda Atual"
        Me.colvatualqtd.DisplayFormat.FormatString = "n0"
        Me.colvatualqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvatualqtd.FieldName = "vatualqtd"
        Me.colvatualqtd.Name = "colvatualqtd"
        Me.colvatualqtd.OptionsColumn.AllowEdit = False
        Me.colvatualqtd.OptionsColumn.AllowFocus = False
        Me.colvatualqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vatualqtd", "{0:n0}")})
        Me.colvatualqtd.Visible = True
        Me.colvatualqtd.VisibleIndex = 4
        '
        'colvanterior
        '
        Me.colvanterior.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvanterior.AppearanceCell.Options.UseFont = True
        Me.colvanterior.AppearanceCell.Options.UseTextOptions = True
        Me.colvanterior.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanterior.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanterior.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvanterior.AppearanceHeader.Options.UseFont = True
        Me.colvanterior.AppearanceHeader.Options.UseTextOptions = True
        Me.colvanterior.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanterior.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanterior.Caption = "Venda Anterior"
        Me.colvanterior.DisplayFormat.FormatString = "n2"
        Me.colvanterior.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvanterior.FieldName = "vanterior"
        Me.colvanterior.Name = "colvanterior"
        Me.colvanterior.OptionsColumn.AllowEdit = False
        Me.colvanterior.OptionsColumn.AllowFocus = False
        Me.colvanterior.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vanterior", "{0:n2}")})
        Me.colvanterior.Visible = True
        Me.colvanterior.VisibleIndex = 5
        '
        'colvanteriorqtd
        '
        Me.colvanteriorqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvanteriorqtd.AppearanceCell.Options.UseFont = True
        Me.colvanteriorqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colvanteriorqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanteriorqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanteriorqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvanteriorqtd.AppearanceHeader.Options.UseFont = True
        Me.colvanteriorqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colvanteriorqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvanteriorqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvanteriorqtd.Caption = "Venda Anterior"
        Me.colvanteriorqtd.DisplayFormat.FormatString = "n0"
        Me.colvanteriorqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvanteriorqtd.FieldName = "vanteriorqtd"
        Me.colvanteriorqtd.Name = "colvanteriorqtd"
        Me.colvanteriorqtd.OptionsColumn.AllowEdit = False
        Me.colvanteriorqtd.OptionsColumn.AllowFocus = False
        Me.colvanteriorqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vanteriorqtd", "{0:n0}")})
        Me.colvanteriorqtd.Visible = True
        Me.colvanteriorqtd.VisibleIndex = 6
        '
        'colvprojetada
        '
        Me.colvprojetada.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvprojetada.AppearanceCell.Options.UseFont = True
        Me.colvprojetada.AppearanceCell.Options.UseTextOptions = True
        Me.colvprojetada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvprojetada.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvprojetada.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvprojetada.AppearanceHeader.Options.UseFont = True
        Me.colvprojetada.AppearanceHeader.Options.UseTextOptions = True
        Me.colvprojetada.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvprojetada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvprojetada.Caption = "Venda Projetada"
        Me.colvprojetada.DisplayFormat.FormatString = "n2"
        Me.colvprojetada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvprojetada.FieldName = "vprojetada"
        Me.colvprojetada.Name = "colvprojetada"
        Me.colvprojetada.OptionsColumn.AllowEdit = False
        Me.colvprojetada.OptionsColumn.AllowFocus = False
        Me.colvprojetada.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vprojetada", "{0:n2}")})
        Me.colvprojetada.Visible = True
        Me.colvprojetada.VisibleIndex = 7
        '
        'colvprojetadaqtd
        '
        Me.colvprojetadaqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvprojetadaqtd.AppearanceCell.Options.UseFont = True
        Me.colvprojetadaqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colvprojetadaqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvprojetadaqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvprojetadaqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvprojetadaqtd.AppearanceHeader.Options.UseFont = True
        Me.colvprojetadaqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colvprojetadaqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvprojetadaqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvprojetadaqtd.Caption = "Venda Projetada"
        Me.colvprojetadaqtd.DisplayFormat.FormatString = "n0"
        Me.colvprojetadaqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvprojetadaqtd.FieldName = "vprojetadaqtd"
        Me.colvprojetadaqtd.Name = "colvprojetadaqtd"
        Me.colvprojetadaqtd.OptionsColumn.AllowEdit = False
        Me.colvprojetadaqtd.OptionsColumn.AllowFocus = False
        Me.colvprojetadaqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vprojetadaqtd", "{0:n0}")})
        Me.colvprojetadaqtd.Visible = True
        Me.colvprojetadaqtd.VisibleIndex = 8
        '
        'colpedidos
        '
        Me.colpedidos.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpedidos.AppearanceCell.Options.UseFont = True
        Me.colpedidos.AppearanceCell.Options.UseTextOptions = True
        Me.colpedidos.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedidos.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedidos.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpedidos.AppearanceHeader.Options.UseFont = True
        Me.colpedidos.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedidos.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedidos.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedidos.Caption = "Pedidos Pendentes"
        Me.colpedidos.DisplayFormat.FormatString = "n2"
        Me.colpedidos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedidos.FieldName = "pedidos"
        Me.colpedidos.Name = "colpedidos"
        Me.colpedidos.OptionsColumn.AllowEdit = False
        Me.colpedidos.OptionsColumn.AllowFocus = False
        Me.colpedidos.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedidos", "{0:n2}")})
        Me.colpedidos.Visible = True
        Me.colpedidos.VisibleIndex = 9
        '
        'colpedidosqtd
        '
        Me.colpedidosqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpedidosqtd.AppearanceCell.Options.UseFont = True
        Me.colpedidosqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colpedidosqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedidosqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedidosqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpedidosqtd.AppearanceHeader.Options.UseFont = True
        Me.colpedidosqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedidosqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedidosqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedidosqtd.Caption = "Pedidos Pendentes"
        Me.colpedidosqtd.DisplayFormat.FormatString = "n0"
        Me.colpedidosqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpedidosqtd.FieldName = "pedidosqtd"
        Me.colpedidosqtd.Name = "colpedidosqtd"
        Me.colpedidosqtd.OptionsColumn.AllowEdit = False
        Me.colpedidosqtd.OptionsColumn.AllowFocus = False
        Me.colpedidosqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "pedidosqtd", "{0:n0}")})
        Me.colpedidosqtd.Visible = True
        Me.colpedidosqtd.VisibleIndex = 10
        '
        'coleatualcusto2
        '
        Me.coleatualcusto2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualcusto2.AppearanceCell.Options.UseFont = True
        Me.coleatualcusto2.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualcusto2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualcusto2.AppearanceHeader.Options.UseFont = True
        Me.coleatualcusto2.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualcusto2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualcusto2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualcusto2.Caption = "Estoque Final"
        Me.coleatualcusto2.DisplayFormat.FormatString = "n2"
        Me.coleatualcusto2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualcusto2.FieldName = "eatualcusto2"
        Me.coleatualcusto2.Name = "coleatualcusto2"
        Me.coleatualcusto2.OptionsColumn.AllowEdit = False
        Me.coleatualcusto2.OptionsColumn.AllowFocus = False
        Me.coleatualcusto2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualcusto2", "{0:n2}")})
        Me.coleatualcusto2.Visible = True
        Me.coleatualcusto2.VisibleIndex = 11
        '
        'coleatualqtd2
        '
        Me.coleatualqtd2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualqtd2.AppearanceCell.Options.UseFont = True
        Me.coleatualqtd2.AppearanceCell.Options.UseTextOptions = True
        Me.coleatualqtd2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualqtd2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualqtd2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleatualqtd2.AppearanceHeader.Options.UseFont = True
        Me.coleatualqtd2.AppearanceHeader.Options.UseTextOptions = True
        Me.coleatualqtd2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleatualqtd2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleatualqtd2.Caption = "Estoque Final"
        Me.coleatualqtd2.DisplayFormat.FormatString = "n0"
        Me.coleatualqtd2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleatualqtd2.FieldName = "eatualqtd2"
        Me.coleatualqtd2.Name = "coleatualqtd2"
        Me.coleatualqtd2.OptionsColumn.AllowEdit = False
        Me.coleatualqtd2.OptionsColumn.AllowFocus = False
        Me.coleatualqtd2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eatualqtd2", "{0:n0}")})
        Me.coleatualqtd2.Visible = True
        Me.coleatualqtd2.VisibleIndex = 12
        '
        'coleanteriorcusto
        '
        Me.coleanteriorcusto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleanteriorcusto.AppearanceCell.Options.UseFont = True
        Me.coleanteriorcusto.AppearanceCell.Options.UseTextOptions = True
        Me.coleanteriorcusto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorcusto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorcusto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleanteriorcusto.AppearanceHeader.Options.UseFont = True
        Me.coleanteriorcusto.AppearanceHeader.Options.UseTextOptions = True
        Me.coleanteriorcusto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorcusto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorcusto.Caption = "Estoque Anterior"
        Me.coleanteriorcusto.DisplayFormat.FormatString = "n2"
        Me.coleanteriorcusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleanteriorcusto.FieldName = "eanteriorcusto"
        Me.coleanteriorcusto.Name = "coleanteriorcusto"
        Me.coleanteriorcusto.OptionsColumn.AllowEdit = False
        Me.coleanteriorcusto.OptionsColumn.AllowFocus = False
        Me.coleanteriorcusto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorcusto", "{0:n2}")})
        Me.coleanteriorcusto.Visible = True
        Me.coleanteriorcusto.VisibleIndex = 13
        '
        'coleanteriorqtd
        '
        Me.coleanteriorqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleanteriorqtd.AppearanceCell.Options.UseFont = True
        Me.coleanteriorqtd.AppearanceCell.Options.UseTextOptions = True
        Me.coleanteriorqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coleanteriorqtd.AppearanceHeader.Options.UseFont = True
        Me.coleanteriorqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.coleanteriorqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coleanteriorqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coleanteriorqtd.Caption = "Estoque Anterior"
        Me.coleanteriorqtd.DisplayFormat.FormatString = "n0"
        Me.coleanteriorqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coleanteriorqtd.FieldName = "eanteriorqtd"
        Me.coleanteriorqtd.Name = "coleanteriorqtd"
        Me.coleanteriorqtd.OptionsColumn.AllowEdit = False
        Me.coleanteriorqtd.OptionsColumn.AllowFocus = False
        Me.coleanteriorqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "eanteriorqtd", "{0:n0}")})
        Me.coleanteriorqtd.Visible = True
        Me.coleanteriorqtd.VisibleIndex = 14
        '
        'colcancelarcomprar
        '
        Me.colcancelarcomprar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcancelarcomprar.AppearanceCell.Options.UseFont = True
        Me.colcancelarcomprar.AppearanceCell.Options.UseTextOptions = True
        Me.colcancelarcomprar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcancelarcomprar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcancelarcomprar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcancelarcomprar.AppearanceHeader.Options.UseFont = True
        Me.colcancelarcomprar.AppearanceHeader.Options.UseTextOptions = True
        Me.colcancelarcomprar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcancelarcomprar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcancelarcomprar.Caption = "Cancelar ou Comprar"
        Me.colcancelarcomprar.DisplayFormat.FormatString = "n2"
        Me.colcancelarcomprar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcancelarcomprar.FieldName = "cancelarcomprar"
        Me.colcancelarcomprar.Name = "colcancelarcomprar"
        Me.colcancelarcomprar.OptionsColumn.AllowEdit = False
        Me.colcancelarcomprar.OptionsColumn.AllowFocus = False
        Me.colcancelarcomprar.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cancelarcomprar", "{0:n2}")})
        Me.colcancelarcomprar.Visible = True
        Me.colcancelarcomprar.VisibleIndex = 15
        '
        'colcancelarcompraqtd
        '
        Me.colcancelarcompraqtd.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcancelarcompraqtd.AppearanceCell.Options.UseFont = True
        Me.colcancelarcompraqtd.AppearanceCell.Options.UseTextOptions = True
        Me.colcancelarcompraqtd.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcancelarcompraqtd.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcancelarcompraqtd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcancelarcompraqtd.AppearanceHeader.Options.UseFont = True
        Me.colcancelarcompraqtd.AppearanceHeader.Options.UseTextOptions = True
        Me.colcancelarcompraqtd.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcancelarcompraqtd.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcancelarcompraqtd.Caption = "Cancelar ou Comprar"
        Me.colcancelarcompraqtd.DisplayFormat.FormatString = "n0"
        Me.colcancelarcompraqtd.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcancelarcompraqtd.FieldName = "cancelarcomprarqtd"
        Me.colcancelarcompraqtd.Name = "colcancelarcompraqtd"
        Me.colcancelarcompraqtd.OptionsColumn.AllowEdit = False
        Me.colcancelarcompraqtd.OptionsColumn.AllowFocus = False
        Me.colcancelarcompraqtd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cancelarcomprarqtd", "{0:n0}")})
        Me.colcancelarcompraqtd.Visible = True
        Me.colcancelarcompraqtd.VisibleIndex = 16
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 57)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(194, 24)
        Me.cmbLoja.TabIndex = 8
        '
        'frmOpenToBuy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmOpenToBuy"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Open"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConsultas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents GrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsProduto As LordaNor.dsProduto
    Friend WithEvents CategoriaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdUsuario As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdQtd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdValor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents OpenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConsultas As LordaNor.dsConsultas
    Friend WithEvents colgrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcategoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvanterior As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvatual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleanteriorcusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleatualcusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleatualcusto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcancelarcomprar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleatualqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvatualqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvanteriorqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvprojetadaqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedidos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedidosqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleatualqtd2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coleanteriorqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcancelarcompraqtd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvprojetada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit
End Class
