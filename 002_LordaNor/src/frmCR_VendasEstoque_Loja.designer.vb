<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_VendasEstoque_Loja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasEstoque_Loja))
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel2 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel3 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView3 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel4 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView4 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Me.lojavendasBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.lojaestoqueBindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaresumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.fraLoja = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.fraLojaVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl12 = New DevExpress.XtraCharts.ChartControl()
        Me.DsProduto = New LordaNor.dsProduto()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLojaPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasLoja = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasLoja = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl44 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral6 = New DevExpress.XtraEditors.LabelControl()
        Me.fraLojaEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl11 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLojaPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueLoja = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueLoja = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral6 = New DevExpress.XtraEditors.LabelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimirVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl4 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer4 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl45 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl49 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.lojavendasBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lojaestoqueBindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLoja.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.fraLojaVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLojaVendaGeral.SuspendLayout()
        CType(Me.ChartControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.fraVendasLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasLoja.SuspendLayout()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl44.SuspendLayout()
        CType(Me.fraLojaEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLojaEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.fraEstoqueLoja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueLoja.SuspendLayout()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl4.SuspendLayout()
        Me.NavBarGroupControlContainer4.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl45.SuspendLayout()
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl49.SuspendLayout()
        Me.SuspendLayout()
        '
        'lojavendasBindingSource5
        '
        Me.lojavendasBindingSource5.DataMember = "comp_loja_venda"
        Me.lojavendasBindingSource5.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lojaestoqueBindingSource6
        '
        Me.lojaestoqueBindingSource6.DataMember = "comp_loja_estoque"
        Me.lojaestoqueBindingSource6.DataSource = Me.DsCR
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton2.TabIndex = 18
        Me.SimpleButton2.Text = "Filtrar"
        '
        'LookUpEdit5
        '
        Me.LookUpEdit5.Location = New System.Drawing.Point(5, 25)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit5.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit5.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit5.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit5.Properties.DataSource = Me.LojaresumoBindingSource
        Me.LookUpEdit5.Properties.DisplayMember = "fantasia"
        Me.LookUpEdit5.Properties.DropDownRows = 15
        Me.LookUpEdit5.Properties.ValueMember = "codigo"
        Me.LookUpEdit5.Size = New System.Drawing.Size(194, 24)
        Me.LookUpEdit5.TabIndex = 0
        '
        'LojaresumoBindingSource
        '
        Me.LojaresumoBindingSource.DataMember = "loja_resumo"
        Me.LojaresumoBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(104, 37)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 16
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 37)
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
        'fraLoja
        '
        Me.fraLoja.Controls.Add(Me.SplitContainerControl1)
        Me.fraLoja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraLoja.Location = New System.Drawing.Point(2, 2)
        Me.fraLoja.Name = "fraLoja"
        Me.fraLoja.Size = New System.Drawing.Size(1002, 658)
        Me.fraLoja.TabIndex = 10
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.fraLojaVendaGeral)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.fraLojaEstoqueGeral)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(998, 654)
        Me.SplitContainerControl1.SplitterPosition = 491
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'fraLojaVendaGeral
        '
        Me.fraLojaVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLojaVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLojaVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraLojaVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraLojaVendaGeral.Controls.Add(Me.ChartControl12)
        Me.fraLojaVendaGeral.Controls.Add(Me.PanelControl13)
        Me.fraLojaVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraLojaVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraLojaVendaGeral.Name = "fraLojaVendaGeral"
        Me.fraLojaVendaGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraLojaVendaGeral.TabIndex = 3
        Me.fraLojaVendaGeral.Text = "loja"
        '
        'ChartControl12
        '
        Me.ChartControl12.DataSource = Me.DsProduto.categoria
        Me.ChartControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl12.Legend.LegendID = -1
        Me.ChartControl12.Legend.Name = "Default Legend"
        Me.ChartControl12.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl12.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl12.Name = "ChartControl12"
        Series1.ArgumentDataMember = "marca"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.lojavendasBindingSource5
        PieSeriesLabel1.TextPattern = "{A}: {VP:P2}"
        Series1.Label = PieSeriesLabel1
        Series1.Name = "Series 1"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "vendas"
        Series1.View = PieSeriesView1
        Me.ChartControl12.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl12.SeriesTemplate.Label = PieSeriesLabel2
        Me.ChartControl12.SeriesTemplate.View = PieSeriesView2
        Me.ChartControl12.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl12.TabIndex = 1
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.GroupControl41)
        Me.PanelControl13.Controls.Add(Me.fraVendasLoja)
        Me.PanelControl13.Controls.Add(Me.GroupControl43)
        Me.PanelControl13.Controls.Add(Me.GroupControl44)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl13.TabIndex = 2
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.lblLojaPV)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl41.TabIndex = 3
        Me.GroupControl41.Text = "% Participação"
        '
        'lblLojaPV
        '
        Me.lblLojaPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaPV.Appearance.Options.UseFont = True
        Me.lblLojaPV.Appearance.Options.UseTextOptions = True
        Me.lblLojaPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLojaPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLojaPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLojaPV.Location = New System.Drawing.Point(2, 22)
        Me.lblLojaPV.Name = "lblLojaPV"
        Me.lblLojaPV.Size = New System.Drawing.Size(96, 41)
        Me.lblLojaPV.TabIndex = 1
        '
        'fraVendasLoja
        '
        Me.fraVendasLoja.Controls.Add(Me.lblVendasLoja)
        Me.fraVendasLoja.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasLoja.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasLoja.Name = "fraVendasLoja"
        Me.fraVendasLoja.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasLoja.TabIndex = 1
        Me.fraVendasLoja.Text = "Total marca"
        '
        'lblVendasLoja
        '
        Me.lblVendasLoja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasLoja.Appearance.Options.UseFont = True
        Me.lblVendasLoja.Appearance.Options.UseTextOptions = True
        Me.lblVendasLoja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasLoja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasLoja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasLoja.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasLoja.Name = "lblVendasLoja"
        Me.lblVendasLoja.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasLoja.TabIndex = 1
        '
        'GroupControl43
        '
        Me.GroupControl43.Controls.Add(Me.lblVendasTotal6)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl43.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl43.TabIndex = 0
        Me.GroupControl43.Text = "Total OUTRAS"
        '
        'lblVendasTotal6
        '
        Me.lblVendasTotal6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal6.Appearance.Options.UseFont = True
        Me.lblVendasTotal6.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasTotal6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal6.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal6.Name = "lblVendasTotal6"
        Me.lblVendasTotal6.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal6.TabIndex = 0
        '
        'GroupControl44
        '
        Me.GroupControl44.Controls.Add(Me.lblVendasGeral6)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl44.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl44.TabIndex = 4
        Me.GroupControl44.Text = "Total"
        '
        'lblVendasGeral6
        '
        Me.lblVendasGeral6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral6.Appearance.Options.UseFont = True
        Me.lblVendasGeral6.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGeral6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral6.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral6.Name = "lblVendasGeral6"
        Me.lblVendasGeral6.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral6.TabIndex = 1
        '
        'fraLojaEstoqueGeral
        '
        Me.fraLojaEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLojaEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLojaEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraLojaEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraLojaEstoqueGeral.Controls.Add(Me.ChartControl11)
        Me.fraLojaEstoqueGeral.Controls.Add(Me.PanelControl12)
        Me.fraLojaEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraLojaEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraLojaEstoqueGeral.Name = "fraLojaEstoqueGeral"
        Me.fraLojaEstoqueGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraLojaEstoqueGeral.TabIndex = 4
        Me.fraLojaEstoqueGeral.Text = "Estoque"
        '
        'ChartControl11
        '
        Me.ChartControl11.DataSource = Me.DsProduto.categoria
        Me.ChartControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl11.Legend.LegendID = -1
        Me.ChartControl11.Legend.Name = "Default Legend"
        Me.ChartControl11.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl11.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl11.Name = "ChartControl11"
        Series2.ArgumentDataMember = "marca"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series2.DataSource = Me.lojaestoqueBindingSource6
        PieSeriesLabel3.TextPattern = "{A}: {VP:P2}"
        Series2.Label = PieSeriesLabel3
        Series2.Name = "Series 1"
        Series2.SeriesID = 0
        Series2.ValueDataMembersSerializable = "vendas"
        Series2.View = PieSeriesView3
        Me.ChartControl11.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        PieSeriesLabel4.TextPattern = "{VP:G4}"
        Me.ChartControl11.SeriesTemplate.Label = PieSeriesLabel4
        Me.ChartControl11.SeriesTemplate.View = PieSeriesView4
        Me.ChartControl11.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl11.TabIndex = 2
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.GroupControl28)
        Me.PanelControl12.Controls.Add(Me.fraEstoqueLoja)
        Me.PanelControl12.Controls.Add(Me.GroupControl36)
        Me.PanelControl12.Controls.Add(Me.GroupControl39)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl12.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl12.TabIndex = 3
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.lblLojaPE)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl28.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl28.TabIndex = 4
        Me.GroupControl28.Text = "% Participação"
        '
        'lblLojaPE
        '
        Me.lblLojaPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLojaPE.Appearance.Options.UseFont = True
        Me.lblLojaPE.Appearance.Options.UseTextOptions = True
        Me.lblLojaPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLojaPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLojaPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLojaPE.Location = New System.Drawing.Point(2, 22)
        Me.lblLojaPE.Name = "lblLojaPE"
        Me.lblLojaPE.Size = New System.Drawing.Size(96, 41)
        Me.lblLojaPE.TabIndex = 1
        '
        'fraEstoqueLoja
        '
        Me.fraEstoqueLoja.Controls.Add(Me.lblEstoqueLoja)
        Me.fraEstoqueLoja.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueLoja.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueLoja.Name = "fraEstoqueLoja"
        Me.fraEstoqueLoja.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueLoja.TabIndex = 1
        Me.fraEstoqueLoja.Text = "Total marca"
        '
        'lblEstoqueLoja
        '
        Me.lblEstoqueLoja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueLoja.Appearance.Options.UseFont = True
        Me.lblEstoqueLoja.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueLoja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueLoja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueLoja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueLoja.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueLoja.Name = "lblEstoqueLoja"
        Me.lblEstoqueLoja.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueLoja.TabIndex = 1
        '
        'GroupControl36
        '
        Me.GroupControl36.Controls.Add(Me.lblEstoqueTotal6)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl36.TabIndex = 0
        Me.GroupControl36.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal6
        '
        Me.lblEstoqueTotal6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal6.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal6.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueTotal6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal6.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal6.Name = "lblEstoqueTotal6"
        Me.lblEstoqueTotal6.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal6.TabIndex = 0
        '
        'GroupControl39
        '
        Me.GroupControl39.Controls.Add(Me.lblEstoqueGeral6)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl39.TabIndex = 5
        Me.GroupControl39.Text = "Total"
        '
        'lblEstoqueGeral6
        '
        Me.lblEstoqueGeral6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral6.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral6.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGeral6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral6.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral6.Name = "lblEstoqueGeral6"
        Me.lblEstoqueGeral6.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral6.TabIndex = 1
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimirVendas, Me.navImprimirEstoque})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 114
        Me.NavBarControl1.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl1.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl1.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl1.Size = New System.Drawing.Size(114, 662)
        Me.NavBarControl1.TabIndex = 28
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirVendas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        Me.navPrincipal.NavigationPaneVisible = False
        '
        'navImprimirVendas
        '
        Me.navImprimirVendas.Appearance.Options.UseTextOptions = True
        Me.navImprimirVendas.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirVendas.Caption = "Imprimir Exportar Vendas"
        Me.navImprimirVendas.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirVendas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirVendas.Name = "navImprimirVendas"
        '
        'navImprimirEstoque
        '
        Me.navImprimirEstoque.Appearance.Options.UseTextOptions = True
        Me.navImprimirEstoque.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimirEstoque.Caption = "Imprimir Exportar Estoque"
        Me.navImprimirEstoque.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirEstoque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirEstoque.Name = "navImprimirEstoque"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraLoja)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(322, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1006, 662)
        Me.PanelControl1.TabIndex = 29
        '
        'NavBarControl4
        '
        Me.NavBarControl4.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl4.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.Button.Options.UseFont = True
        Me.NavBarControl4.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl4.Controls.Add(Me.NavBarGroupControlContainer4)
        Me.NavBarControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl4.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl4.Location = New System.Drawing.Point(114, 0)
        Me.NavBarControl4.Name = "NavBarControl4"
        Me.NavBarControl4.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl4.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl4.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl4.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl4.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl4.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl4.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl4.TabIndex = 45
        Me.NavBarControl4.Text = "Filtros"
        Me.NavBarControl4.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup4.Appearance.Options.UseFont = True
        Me.NavBarGroup4.Caption = "Filtros"
        Me.NavBarGroup4.ControlContainer = Me.NavBarGroupControlContainer4
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.GroupClientHeight = 583
        Me.NavBarGroup4.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarGroupControlContainer4
        '
        Me.NavBarGroupControlContainer4.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer4.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer4.Controls.Add(Me.PanelControl16)
        Me.NavBarGroupControlContainer4.Name = "NavBarGroupControlContainer4"
        Me.NavBarGroupControlContainer4.Size = New System.Drawing.Size(208, 629)
        Me.NavBarGroupControlContainer4.TabIndex = 0
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.PanelControl20)
        Me.PanelControl16.Controls.Add(Me.GroupControl45)
        Me.PanelControl16.Controls.Add(Me.GroupControl49)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(208, 629)
        Me.PanelControl16.TabIndex = 0
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.SimpleButton2)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl20.Location = New System.Drawing.Point(2, 123)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl20.TabIndex = 31
        '
        'GroupControl45
        '
        Me.GroupControl45.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl45.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl45.AppearanceCaption.Options.UseFont = True
        Me.GroupControl45.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl45.Controls.Add(Me.LookUpEdit5)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl45.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(204, 54)
        Me.GroupControl45.TabIndex = 17
        Me.GroupControl45.Text = "Loja"
        '
        'GroupControl49
        '
        Me.GroupControl49.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl49.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl49.AppearanceCaption.Options.UseFont = True
        Me.GroupControl49.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl49.Controls.Add(Me.dtFinal)
        Me.GroupControl49.Controls.Add(Me.LabelControl11)
        Me.GroupControl49.Controls.Add(Me.LabelControl12)
        Me.GroupControl49.Controls.Add(Me.dtInicio)
        Me.GroupControl49.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl49.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl49.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl49.Name = "GroupControl49"
        Me.GroupControl49.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl49.TabIndex = 1
        Me.GroupControl49.Text = "Período de Vendas"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(104, 24)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl11.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "ATÉ:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(5, 24)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl12.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl12.TabIndex = 13
        Me.LabelControl12.Text = "DE:"
        '
        'frmCR_VendasEstoque_Loja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1328, 662)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl4)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasEstoque_Loja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráficos de Vendas/Estoque"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.lojavendasBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lojaestoqueBindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaresumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLoja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLoja.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.fraLojaVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLojaVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.fraVendasLoja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasLoja.ResumeLayout(False)
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.fraLojaEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLojaEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.fraEstoqueLoja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueLoja.ResumeLayout(False)
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl4.ResumeLayout(False)
        Me.NavBarGroupControlContainer4.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        Me.GroupControl49.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DsCR As dsCR
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraLoja As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraLojaEstoqueGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl11 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl28 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLojaPE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraEstoqueLoja As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueLoja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl36 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueTotal6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueGeral6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraLojaVendaGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl12 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLojaPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVendasLoja As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasLoja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl43 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasTotal6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl44 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGeral6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lojavendasBindingSource5 As BindingSource
    Friend WithEvents lojaestoqueBindingSource6 As BindingSource
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents LojaresumoBindingSource As BindingSource
    Friend WithEvents DsProduto As dsProduto
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents navImprimirVendas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl4 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer4 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl45 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl49 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
