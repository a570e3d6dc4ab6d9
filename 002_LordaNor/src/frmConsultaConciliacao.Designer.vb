<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmConsultaConciliacao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaConciliacao))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.PrevisaopedidosgraficoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceito = New LordaNor.dsFinanceito()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navAlterar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navBaixar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavEstornar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirAgrupado = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optIncidencia = New DevExpress.XtraEditors.RadioGroup()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ConsultaconciliacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorfinanceiro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_pagto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendapagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New LordaNor.dsVenda()
        Me.colcod_grupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendapagtogrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colnparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorbruto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltaxa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colcod_conta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CpcontacorrenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New LordaNor.dsPagar()
        Me.colcodigofinanceiro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CostatustransacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConciliacao = New LordaNor.dsConciliacao()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.VendaparcelasstatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colano_mes1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PrevisaopedidosgraficoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optIncidencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConsultaconciliacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpcontacorrenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostatustransacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConciliacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendaparcelasstatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrevisaopedidosgraficoBindingSource
        '
        Me.PrevisaopedidosgraficoBindingSource.DataMember = "previsao_pedidos_grafico"
        Me.PrevisaopedidosgraficoBindingSource.DataSource = Me.DsFinanceito
        '
        'DsFinanceito
        '
        Me.DsFinanceito.DataSetName = "dsFinanceito"
        Me.DsFinanceito.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl3.TabIndex = 15
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navImprimirAgrupado, Me.navAlterar, Me.navBaixar, Me.navCancelar, Me.NavEstornar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 583)
        Me.NavBarControl1.TabIndex = 5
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
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navAlterar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navBaixar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavEstornar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirAgrupado), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navAlterar
        '
        Me.navAlterar.Appearance.Options.UseTextOptions = True
        Me.navAlterar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navAlterar.Caption = "Alterar Vencimento, Valor e NSU"
        Me.navAlterar.ImageOptions.SvgImage = CType(resources.GetObject("navAlterar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navAlterar.Name = "navAlterar"
        '
        'navBaixar
        '
        Me.navBaixar.Appearance.Options.UseTextOptions = True
        Me.navBaixar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navBaixar.Caption = "Baixar Selecionados"
        Me.navBaixar.ImageOptions.SvgImage = CType(resources.GetObject("navBaixar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navBaixar.Name = "navBaixar"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar Selecionados"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        '
        'NavEstornar
        '
        Me.NavEstornar.Appearance.Options.UseTextOptions = True
        Me.NavEstornar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavEstornar.Caption = "Estornar Selecionados"
        Me.NavEstornar.ImageOptions.SvgImage = CType(resources.GetObject("NavEstornar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavEstornar.Name = "NavEstornar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Detalhado"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        Me.navImprimir.Tag = "300130030"
        '
        'navImprimirAgrupado
        '
        Me.navImprimirAgrupado.Appearance.Options.UseTextOptions = True
        Me.navImprimirAgrupado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirAgrupado.Caption = "Imprimir Agrupado"
        Me.navImprimirAgrupado.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirAgrupado.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirAgrupado.Name = "navImprimirAgrupado"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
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
        Me.fraLayout.TabIndex = 9
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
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
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optStatus)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 147)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 101)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Status"
        '
        'optStatus
        '
        Me.optStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optStatus.Location = New System.Drawing.Point(2, 22)
        Me.optStatus.Name = "optStatus"
        Me.optStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus.Properties.Appearance.Options.UseFont = True
        Me.optStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Aberto"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Pago"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Cancelado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Todas")})
        Me.optStatus.Size = New System.Drawing.Size(200, 77)
        Me.optStatus.TabIndex = 24
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optIncidencia)
        Me.GroupControl1.Controls.Add(Me.dtFinal)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.dtInicio)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 145)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Período"
        '
        'optIncidencia
        '
        Me.optIncidencia.Dock = System.Windows.Forms.DockStyle.Top
        Me.optIncidencia.Location = New System.Drawing.Point(2, 22)
        Me.optIncidencia.Name = "optIncidencia"
        Me.optIncidencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIncidencia.Properties.Appearance.Options.UseFont = True
        Me.optIncidencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Vencimento"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Venda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Pagamento")})
        Me.optIncidencia.Size = New System.Drawing.Size(200, 76)
        Me.optIncidencia.TabIndex = 24
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(104, 114)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(104, 102)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "ATÉ:"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 114)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(0, 102)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "DE:"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(333, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(816, 661)
        Me.XtraTabControl1.TabIndex = 17
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(814, 632)
        Me.XtraTabPage1.Text = "Detalhado"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ConsultaconciliacaoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6})
        Me.GridControl1.Size = New System.Drawing.Size(814, 632)
        Me.GridControl1.TabIndex = 13
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ConsultaconciliacaoBindingSource
        '
        Me.ConsultaconciliacaoBindingSource.DataMember = "consulta_conciliacao"
        Me.ConsultaconciliacaoBindingSource.DataSource = Me.DsFinanceito
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvencimento, Me.coldtvenda, Me.colvalorfinanceiro, Me.colcod_pagto, Me.colcod_grupo, Me.colnparcela, Me.colqtdparcelas, Me.colvalorbruto, Me.coltaxa, Me.colvalorliquido, Me.colcod_loja, Me.colcod_conta, Me.colcodigofinanceiro, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorbruto", Me.colvalorbruto, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorliquido", Me.colvalorliquido, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorliquido", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 22
        '
        'colvencimento
        '
        Me.colvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvencimento.AppearanceCell.Options.UseFont = True
        Me.colvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.colvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvencimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvencimento.AppearanceHeader.Options.UseFont = True
        Me.colvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvencimento.Caption = "Vencimento da Parcela"
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.OptionsColumn.AllowEdit = False
        Me.colvencimento.OptionsColumn.AllowFocus = False
        Me.colvencimento.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "vencimento", "{0:n0}")})
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 0
        Me.colvencimento.Width = 61
        '
        'coldtvenda
        '
        Me.coldtvenda.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceCell.Options.UseFont = True
        Me.coldtvenda.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvenda.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvenda.AppearanceHeader.Options.UseFont = True
        Me.coldtvenda.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvenda.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvenda.Caption = "Data da Operação"
        Me.coldtvenda.FieldName = "dtvenda"
        Me.coldtvenda.Name = "coldtvenda"
        Me.coldtvenda.OptionsColumn.AllowEdit = False
        Me.coldtvenda.OptionsColumn.AllowFocus = False
        Me.coldtvenda.Visible = True
        Me.coldtvenda.VisibleIndex = 1
        Me.coldtvenda.Width = 68
        '
        'colvalorfinanceiro
        '
        Me.colvalorfinanceiro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorfinanceiro.AppearanceCell.Options.UseFont = True
        Me.colvalorfinanceiro.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorfinanceiro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorfinanceiro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorfinanceiro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorfinanceiro.AppearanceHeader.Options.UseFont = True
        Me.colvalorfinanceiro.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorfinanceiro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorfinanceiro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorfinanceiro.Caption = "Valor Bruto Total da Operação"
        Me.colvalorfinanceiro.FieldName = "valorfinanceiro"
        Me.colvalorfinanceiro.Name = "colvalorfinanceiro"
        Me.colvalorfinanceiro.OptionsColumn.AllowEdit = False
        Me.colvalorfinanceiro.OptionsColumn.AllowFocus = False
        Me.colvalorfinanceiro.Visible = True
        Me.colvalorfinanceiro.VisibleIndex = 2
        Me.colvalorfinanceiro.Width = 65
        '
        'colcod_pagto
        '
        Me.colcod_pagto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_pagto.AppearanceCell.Options.UseFont = True
        Me.colcod_pagto.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_pagto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_pagto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_pagto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_pagto.AppearanceHeader.Options.UseFont = True
        Me.colcod_pagto.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_pagto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_pagto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_pagto.Caption = "Forma de Pagamento"
        Me.colcod_pagto.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_pagto.FieldName = "cod_pagto"
        Me.colcod_pagto.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_pagto.Name = "colcod_pagto"
        Me.colcod_pagto.OptionsColumn.AllowEdit = False
        Me.colcod_pagto.OptionsColumn.AllowFocus = False
        Me.colcod_pagto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_pagto.Visible = True
        Me.colcod_pagto.VisibleIndex = 3
        Me.colcod_pagto.Width = 88
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.VendapagtoBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'VendapagtoBindingSource
        '
        Me.VendapagtoBindingSource.DataMember = "venda_pagto"
        Me.VendapagtoBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcod_grupo
        '
        Me.colcod_grupo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_grupo.AppearanceCell.Options.UseFont = True
        Me.colcod_grupo.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_grupo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_grupo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_grupo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_grupo.AppearanceHeader.Options.UseFont = True
        Me.colcod_grupo.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_grupo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_grupo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_grupo.Caption = "Grupo de Pagamento"
        Me.colcod_grupo.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_grupo.FieldName = "cod_grupo"
        Me.colcod_grupo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_grupo.Name = "colcod_grupo"
        Me.colcod_grupo.OptionsColumn.AllowEdit = False
        Me.colcod_grupo.OptionsColumn.AllowFocus = False
        Me.colcod_grupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_grupo.Visible = True
        Me.colcod_grupo.VisibleIndex = 4
        Me.colcod_grupo.Width = 98
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo de Pagamento", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.VendapagtogrupoBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'VendapagtogrupoBindingSource
        '
        Me.VendapagtogrupoBindingSource.DataMember = "venda_pagtogrupo"
        Me.VendapagtogrupoBindingSource.DataSource = Me.DsVenda
        '
        'colnparcela
        '
        Me.colnparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceCell.Options.UseFont = True
        Me.colnparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnparcela.AppearanceHeader.Options.UseFont = True
        Me.colnparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnparcela.Caption = "Nº da Parcela"
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.OptionsColumn.AllowEdit = False
        Me.colnparcela.OptionsColumn.AllowFocus = False
        Me.colnparcela.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 5
        Me.colnparcela.Width = 61
        '
        'colqtdparcelas
        '
        Me.colqtdparcelas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceCell.Options.UseFont = True
        Me.colqtdparcelas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcelas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.Caption = "Qtd.de Parcelas"
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.OptionsColumn.AllowFocus = False
        Me.colqtdparcelas.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 6
        Me.colqtdparcelas.Width = 61
        '
        'colvalorbruto
        '
        Me.colvalorbruto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorbruto.AppearanceCell.Options.UseFont = True
        Me.colvalorbruto.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorbruto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorbruto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorbruto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorbruto.AppearanceHeader.Options.UseFont = True
        Me.colvalorbruto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorbruto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorbruto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorbruto.Caption = "Valor Bruto Parcela"
        Me.colvalorbruto.FieldName = "valorbruto"
        Me.colvalorbruto.Name = "colvalorbruto"
        Me.colvalorbruto.OptionsColumn.AllowEdit = False
        Me.colvalorbruto.OptionsColumn.AllowFocus = False
        Me.colvalorbruto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorbruto", "{0:n2}")})
        Me.colvalorbruto.Visible = True
        Me.colvalorbruto.VisibleIndex = 7
        Me.colvalorbruto.Width = 61
        '
        'coltaxa
        '
        Me.coltaxa.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltaxa.AppearanceCell.Options.UseFont = True
        Me.coltaxa.AppearanceCell.Options.UseTextOptions = True
        Me.coltaxa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltaxa.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltaxa.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltaxa.AppearanceHeader.Options.UseFont = True
        Me.coltaxa.AppearanceHeader.Options.UseTextOptions = True
        Me.coltaxa.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltaxa.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltaxa.Caption = "Taxa"
        Me.coltaxa.FieldName = "taxa"
        Me.coltaxa.Name = "coltaxa"
        Me.coltaxa.OptionsColumn.AllowEdit = False
        Me.coltaxa.OptionsColumn.AllowFocus = False
        Me.coltaxa.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coltaxa.Visible = True
        Me.coltaxa.VisibleIndex = 8
        Me.coltaxa.Width = 61
        '
        'colvalorliquido
        '
        Me.colvalorliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorliquido.AppearanceCell.Options.UseFont = True
        Me.colvalorliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorliquido.AppearanceHeader.Options.UseFont = True
        Me.colvalorliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorliquido.Caption = "Valor Líquido Parcela"
        Me.colvalorliquido.FieldName = "valorliquido"
        Me.colvalorliquido.Name = "colvalorliquido"
        Me.colvalorliquido.OptionsColumn.AllowEdit = False
        Me.colvalorliquido.OptionsColumn.AllowFocus = False
        Me.colvalorliquido.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorliquido", "{0:n2}")})
        Me.colvalorliquido.Visible = True
        Me.colvalorliquido.VisibleIndex = 9
        Me.colvalorliquido.Width = 61
        '
        'colcod_loja
        '
        Me.colcod_loja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceCell.Options.UseFont = True
        Me.colcod_loja.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_loja.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_loja.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceHeader.Options.UseFont = True
        Me.colcod_loja.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_loja.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_loja.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja.Caption = "Loja"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colcod_loja.FieldName = "cod_loja"
        Me.colcod_loja.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.OptionsColumn.AllowFocus = False
        Me.colcod_loja.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 10
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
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
        'colcod_conta
        '
        Me.colcod_conta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_conta.AppearanceCell.Options.UseFont = True
        Me.colcod_conta.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_conta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_conta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_conta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_conta.AppearanceHeader.Options.UseFont = True
        Me.colcod_conta.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_conta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_conta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_conta.Caption = "Conta Corrente"
        Me.colcod_conta.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colcod_conta.FieldName = "cod_conta"
        Me.colcod_conta.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_conta.Name = "colcod_conta"
        Me.colcod_conta.OptionsColumn.AllowEdit = False
        Me.colcod_conta.OptionsColumn.AllowFocus = False
        Me.colcod_conta.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_conta.Visible = True
        Me.colcod_conta.VisibleIndex = 11
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Conta Corrente", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.CpcontacorrenteBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = "NÃO CONFIGURADO"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'CpcontacorrenteBindingSource
        '
        Me.CpcontacorrenteBindingSource.DataMember = "cp_contacorrente"
        Me.CpcontacorrenteBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colcodigofinanceiro
        '
        Me.colcodigofinanceiro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigofinanceiro.AppearanceCell.Options.UseFont = True
        Me.colcodigofinanceiro.AppearanceCell.Options.UseTextOptions = True
        Me.colcodigofinanceiro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigofinanceiro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigofinanceiro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigofinanceiro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodigofinanceiro.AppearanceHeader.Options.UseFont = True
        Me.colcodigofinanceiro.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodigofinanceiro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodigofinanceiro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodigofinanceiro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodigofinanceiro.Caption = "Codigo da Operação"
        Me.colcodigofinanceiro.FieldName = "codigofinanceiro"
        Me.colcodigofinanceiro.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcodigofinanceiro.Name = "colcodigofinanceiro"
        Me.colcodigofinanceiro.OptionsColumn.AllowEdit = False
        Me.colcodigofinanceiro.OptionsColumn.AllowFocus = False
        Me.colcodigofinanceiro.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcodigofinanceiro.Width = 58
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "NSU"
        Me.GridColumn1.FieldName = "NSU"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 12
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Status Conciliação"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.GridColumn2.FieldName = "cod_statusconcilia"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status Conciliação", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.CostatustransacaoBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'CostatustransacaoBindingSource
        '
        Me.CostatustransacaoBindingSource.DataMember = "co_statustransacao"
        Me.CostatustransacaoBindingSource.DataSource = Me.DsConciliacao
        '
        'DsConciliacao
        '
        Me.DsConciliacao.DataSetName = "dsConciliacao"
        Me.DsConciliacao.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Status"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.GridColumn3.FieldName = "cod_status"
        Me.GridColumn3.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 13
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.VendaparcelasstatusBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'VendaparcelasstatusBindingSource
        '
        Me.VendaparcelasstatusBindingSource.DataMember = "venda_parcelasstatus"
        Me.VendaparcelasstatusBindingSource.DataSource = Me.DsFinanceito
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Data Pagamento"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "dtpagamento"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 14
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Taxa R$"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn5", "{0:n2}")})
        Me.GridColumn5.UnboundExpression = "[valorbruto] - [valorliquido]"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ChartControl1)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(814, 632)
        Me.XtraTabPage2.Text = "Resumo/Gráfico"
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.DsFinanceito.previsao_pedidos
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.LegendID = -1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(222, 0)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "ano_mes"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.PrevisaopedidosgraficoBindingSource
        Series1.Name = "Valor a Vencer"
        Series1.SeriesID = 0
        Series1.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Series1.ValueDataMembersSerializable = "valor"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl1.Size = New System.Drawing.Size(592, 632)
        Me.ChartControl1.TabIndex = 15
        ChartTitle1.Text = "Conciliação"
        ChartTitle1.TitleID = 0
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.PrevisaopedidosgraficoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(222, 632)
        Me.GridControl2.TabIndex = 16
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colano_mes1, Me.colvalor})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowRowSizing = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 22
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colano_mes1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colano_mes1
        '
        Me.colano_mes1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colano_mes1.AppearanceCell.Options.UseFont = True
        Me.colano_mes1.AppearanceCell.Options.UseTextOptions = True
        Me.colano_mes1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colano_mes1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colano_mes1.AppearanceHeader.Options.UseFont = True
        Me.colano_mes1.AppearanceHeader.Options.UseTextOptions = True
        Me.colano_mes1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colano_mes1.Caption = "Ano/Mês"
        Me.colano_mes1.FieldName = "ano_mes"
        Me.colano_mes1.Name = "colano_mes1"
        Me.colano_mes1.OptionsColumn.AllowEdit = False
        Me.colano_mes1.OptionsColumn.AllowFocus = False
        Me.colano_mes1.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colano_mes1.Visible = True
        Me.colano_mes1.VisibleIndex = 0
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceCell.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 1
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 661)
        Me.NavBarControl2.TabIndex = 51
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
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
        Me.PanelControl17.Controls.Add(Me.GroupControl1)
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
        Me.PanelControl18.Location = New System.Drawing.Point(2, 248)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'frmConsultaConciliacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 661)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmConsultaConciliacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consulta Parcelas de Venda"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PrevisaopedidosgraficoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.optIncidencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConsultaconciliacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtogrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpcontacorrenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostatustransacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConciliacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendaparcelasstatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colano_mes1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsFinanceito As LordaNor.dsFinanceito
    Friend WithEvents PrevisaopedidosgraficoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConsultaconciliacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coldtvenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_loja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigofinanceiro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_pagto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorfinanceiro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_grupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorbruto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltaxa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_conta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendapagtoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsVenda As LordaNor.dsVenda
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendapagtogrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CpcontacorrenteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPagar As LordaNor.dsPagar
    Friend WithEvents navImprimirAgrupado As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAlterar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents optIncidencia As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CostatustransacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConciliacao As LordaNor.dsConciliacao
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents VendaparcelasstatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents navBaixar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navCancelar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavEstornar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
End Class
