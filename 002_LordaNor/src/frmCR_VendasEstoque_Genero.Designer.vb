<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_VendasEstoque_Genero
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasEstoque_Genero))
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
        Me.generovendasBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.generoestoqueBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.fraGeneroVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl10 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl()
        Me.lblGeneroPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasGenero = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGenero = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral5 = New DevExpress.XtraEditors.LabelControl()
        Me.fraGeneroEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl9 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.lblGeneroPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueGenero = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGenero = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral5 = New DevExpress.XtraEditors.LabelControl()
        Me.fraGenero = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimirVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer3 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.generovendasBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.generoestoqueBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGeneroVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGeneroVendaGeral.SuspendLayout()
        CType(Me.ChartControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.fraVendasGenero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasGenero.SuspendLayout()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.fraGeneroEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGeneroEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.fraEstoqueGenero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueGenero.SuspendLayout()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.fraGenero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGenero.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl3.SuspendLayout()
        Me.NavBarGroupControlContainer3.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        Me.SuspendLayout()
        '
        'generovendasBindingSource3
        '
        Me.generovendasBindingSource3.DataMember = "comp_genero_venda"
        Me.generovendasBindingSource3.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'generoestoqueBindingSource4
        '
        Me.generoestoqueBindingSource4.DataMember = "comp_genero_estoque"
        Me.generoestoqueBindingSource4.DataSource = Me.DsCR
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'LookUpEdit4
        '
        Me.LookUpEdit4.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit4.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit4.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit4.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Gênero", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.LookUpEdit4.Properties.DataSource = Me.GeneroBindingSource
        Me.LookUpEdit4.Properties.DisplayMember = "descricao"
        Me.LookUpEdit4.Properties.DropDownRows = 15
        Me.LookUpEdit4.Properties.ValueMember = "codigo"
        Me.LookUpEdit4.Size = New System.Drawing.Size(194, 24)
        Me.LookUpEdit4.TabIndex = 0
        '
        'GeneroBindingSource
        '
        Me.GeneroBindingSource.DataMember = "genero"
        Me.GeneroBindingSource.DataSource = Me.DsProduto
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
        'fraGeneroVendaGeral
        '
        Me.fraGeneroVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeneroVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGeneroVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraGeneroVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraGeneroVendaGeral.Controls.Add(Me.ChartControl10)
        Me.fraGeneroVendaGeral.Controls.Add(Me.PanelControl11)
        Me.fraGeneroVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGeneroVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraGeneroVendaGeral.Name = "fraGeneroVendaGeral"
        Me.fraGeneroVendaGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraGeneroVendaGeral.TabIndex = 3
        Me.fraGeneroVendaGeral.Text = "genero"
        '
        'ChartControl10
        '
        Me.ChartControl10.DataSource = Me.DsProduto.categoria
        Me.ChartControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl10.Legend.LegendID = -1
        Me.ChartControl10.Legend.Name = "Default Legend"
        Me.ChartControl10.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl10.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl10.Name = "ChartControl10"
        Series1.ArgumentDataMember = "marca"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.generovendasBindingSource3
        PieSeriesLabel1.TextPattern = "{A}: {VP:P2}"
        Series1.Label = PieSeriesLabel1
        Series1.Name = "Series 1"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "vendas"
        Series1.View = PieSeriesView1
        Me.ChartControl10.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl10.SeriesTemplate.Label = PieSeriesLabel2
        Me.ChartControl10.SeriesTemplate.View = PieSeriesView2
        Me.ChartControl10.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl10.TabIndex = 1
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl35)
        Me.PanelControl11.Controls.Add(Me.fraVendasGenero)
        Me.PanelControl11.Controls.Add(Me.GroupControl37)
        Me.PanelControl11.Controls.Add(Me.GroupControl38)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl11.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl11.TabIndex = 2
        '
        'GroupControl35
        '
        Me.GroupControl35.Controls.Add(Me.lblGeneroPV)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl35.TabIndex = 3
        Me.GroupControl35.Text = "% Participação"
        '
        'lblGeneroPV
        '
        Me.lblGeneroPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeneroPV.Appearance.Options.UseFont = True
        Me.lblGeneroPV.Appearance.Options.UseTextOptions = True
        Me.lblGeneroPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGeneroPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeneroPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGeneroPV.Location = New System.Drawing.Point(2, 22)
        Me.lblGeneroPV.Name = "lblGeneroPV"
        Me.lblGeneroPV.Size = New System.Drawing.Size(96, 41)
        Me.lblGeneroPV.TabIndex = 1
        '
        'fraVendasGenero
        '
        Me.fraVendasGenero.Controls.Add(Me.lblVendasGenero)
        Me.fraVendasGenero.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasGenero.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasGenero.Name = "fraVendasGenero"
        Me.fraVendasGenero.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasGenero.TabIndex = 1
        Me.fraVendasGenero.Text = "Total NIKE"
        '
        'lblVendasGenero
        '
        Me.lblVendasGenero.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGenero.Appearance.Options.UseFont = True
        Me.lblVendasGenero.Appearance.Options.UseTextOptions = True
        Me.lblVendasGenero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGenero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVendasGenero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGenero.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGenero.Name = "lblVendasGenero"
        Me.lblVendasGenero.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasGenero.TabIndex = 1
        '
        'GroupControl37
        '
        Me.GroupControl37.Controls.Add(Me.lblVendasTotal5)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl37.TabIndex = 0
        Me.GroupControl37.Text = "Total OUTRAS"
        '
        'lblVendasTotal5
        '
        Me.lblVendasTotal5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal5.Appearance.Options.UseFont = True
        Me.lblVendasTotal5.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVendasTotal5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal5.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal5.Name = "lblVendasTotal5"
        Me.lblVendasTotal5.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal5.TabIndex = 0
        '
        'GroupControl38
        '
        Me.GroupControl38.Controls.Add(Me.lblVendasGeral5)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl38.TabIndex = 4
        Me.GroupControl38.Text = "Total"
        '
        'lblVendasGeral5
        '
        Me.lblVendasGeral5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral5.Appearance.Options.UseFont = True
        Me.lblVendasGeral5.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblVendasGeral5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral5.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral5.Name = "lblVendasGeral5"
        Me.lblVendasGeral5.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral5.TabIndex = 1
        '
        'fraGeneroEstoqueGeral
        '
        Me.fraGeneroEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGeneroEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGeneroEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraGeneroEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraGeneroEstoqueGeral.Controls.Add(Me.ChartControl9)
        Me.fraGeneroEstoqueGeral.Controls.Add(Me.PanelControl10)
        Me.fraGeneroEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGeneroEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraGeneroEstoqueGeral.Name = "fraGeneroEstoqueGeral"
        Me.fraGeneroEstoqueGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraGeneroEstoqueGeral.TabIndex = 4
        Me.fraGeneroEstoqueGeral.Text = "Estoque"
        '
        'ChartControl9
        '
        Me.ChartControl9.DataSource = Me.DsProduto.categoria
        Me.ChartControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl9.Legend.LegendID = -1
        Me.ChartControl9.Legend.Name = "Default Legend"
        Me.ChartControl9.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl9.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl9.Name = "ChartControl9"
        Series2.ArgumentDataMember = "marca"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series2.DataSource = Me.generoestoqueBindingSource4
        PieSeriesLabel3.TextPattern = "{A}: {VP:P2}"
        Series2.Label = PieSeriesLabel3
        Series2.Name = "Series 1"
        Series2.SeriesID = 0
        Series2.ValueDataMembersSerializable = "vendas"
        Series2.View = PieSeriesView3
        Me.ChartControl9.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        PieSeriesLabel4.TextPattern = "{VP:G4}"
        Me.ChartControl9.SeriesTemplate.Label = PieSeriesLabel4
        Me.ChartControl9.SeriesTemplate.View = PieSeriesView4
        Me.ChartControl9.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl9.TabIndex = 2
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl22)
        Me.PanelControl10.Controls.Add(Me.fraEstoqueGenero)
        Me.PanelControl10.Controls.Add(Me.GroupControl30)
        Me.PanelControl10.Controls.Add(Me.GroupControl33)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl10.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl10.TabIndex = 3
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.lblGeneroPE)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl22.TabIndex = 4
        Me.GroupControl22.Text = "% Participação"
        '
        'lblGeneroPE
        '
        Me.lblGeneroPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeneroPE.Appearance.Options.UseFont = True
        Me.lblGeneroPE.Appearance.Options.UseTextOptions = True
        Me.lblGeneroPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGeneroPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeneroPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGeneroPE.Location = New System.Drawing.Point(2, 22)
        Me.lblGeneroPE.Name = "lblGeneroPE"
        Me.lblGeneroPE.Size = New System.Drawing.Size(96, 41)
        Me.lblGeneroPE.TabIndex = 1
        '
        'fraEstoqueGenero
        '
        Me.fraEstoqueGenero.Controls.Add(Me.lblEstoqueGenero)
        Me.fraEstoqueGenero.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueGenero.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueGenero.Name = "fraEstoqueGenero"
        Me.fraEstoqueGenero.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueGenero.TabIndex = 1
        Me.fraEstoqueGenero.Text = "Total NIKE"
        '
        'lblEstoqueGenero
        '
        Me.lblEstoqueGenero.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGenero.Appearance.Options.UseFont = True
        Me.lblEstoqueGenero.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGenero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGenero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEstoqueGenero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGenero.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGenero.Name = "lblEstoqueGenero"
        Me.lblEstoqueGenero.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueGenero.TabIndex = 1
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.lblEstoqueTotal5)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl30.TabIndex = 0
        Me.GroupControl30.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal5
        '
        Me.lblEstoqueTotal5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal5.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal5.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEstoqueTotal5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal5.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal5.Name = "lblEstoqueTotal5"
        Me.lblEstoqueTotal5.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal5.TabIndex = 0
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.lblEstoqueGeral5)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl33.TabIndex = 5
        Me.GroupControl33.Text = "Total"
        '
        'lblEstoqueGeral5
        '
        Me.lblEstoqueGeral5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral5.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral5.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEstoqueGeral5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral5.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral5.Name = "lblEstoqueGeral5"
        Me.lblEstoqueGeral5.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral5.TabIndex = 1
        '
        'fraGenero
        '
        Me.fraGenero.Controls.Add(Me.SplitContainerControl1)
        Me.fraGenero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGenero.Location = New System.Drawing.Point(2, 2)
        Me.fraGenero.Name = "fraGenero"
        Me.fraGenero.Size = New System.Drawing.Size(1002, 658)
        Me.fraGenero.TabIndex = 9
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.fraGeneroVendaGeral)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.fraGeneroEstoqueGeral)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(998, 654)
        Me.SplitContainerControl1.SplitterPosition = 491
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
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
        Me.NavBarControl1.TabIndex = 26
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
        Me.PanelControl1.Controls.Add(Me.fraGenero)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(322, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1006, 662)
        Me.PanelControl1.TabIndex = 27
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Me.NavBarGroup3
        Me.NavBarControl3.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.Button.Options.UseFont = True
        Me.NavBarControl3.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl3.Controls.Add(Me.NavBarGroupControlContainer3)
        Me.NavBarControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup3})
        Me.NavBarControl3.Location = New System.Drawing.Point(114, 0)
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl3.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl3.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl3.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl3.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl3.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl3.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl3.TabIndex = 45
        Me.NavBarControl3.Text = "Filtros"
        Me.NavBarControl3.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup3.Appearance.Options.UseFont = True
        Me.NavBarGroup3.Caption = "Filtros"
        Me.NavBarGroup3.ControlContainer = Me.NavBarGroupControlContainer3
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.GroupClientHeight = 583
        Me.NavBarGroup3.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavBarGroupControlContainer3
        '
        Me.NavBarGroupControlContainer3.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer3.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer3.Controls.Add(Me.PanelControl15)
        Me.NavBarGroupControlContainer3.Name = "NavBarGroupControlContainer3"
        Me.NavBarGroupControlContainer3.Size = New System.Drawing.Size(208, 629)
        Me.NavBarGroupControlContainer3.TabIndex = 0
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.PanelControl19)
        Me.PanelControl15.Controls.Add(Me.GroupControl4)
        Me.PanelControl15.Controls.Add(Me.GroupControl9)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(208, 629)
        Me.PanelControl15.TabIndex = 0
        '
        'PanelControl19
        '
        Me.PanelControl19.Controls.Add(Me.SimpleButton2)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl19.Location = New System.Drawing.Point(2, 123)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl19.TabIndex = 31
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.LookUpEdit4)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 54)
        Me.GroupControl4.TabIndex = 17
        Me.GroupControl4.Text = "Gênero"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.dtFinal)
        Me.GroupControl9.Controls.Add(Me.LabelControl3)
        Me.GroupControl9.Controls.Add(Me.LabelControl4)
        Me.GroupControl9.Controls.Add(Me.dtInicio)
        Me.GroupControl9.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl9.TabIndex = 1
        Me.GroupControl9.Text = "Período de Vendas"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(104, 24)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl3.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "ATÉ:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 24)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl4.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "DE:"
        '
        'frmCR_VendasEstoque_Genero
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1328, 662)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl3)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasEstoque_Genero"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráficos de Vendas/Estoque"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.generovendasBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.generoestoqueBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGeneroVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGeneroVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.fraVendasGenero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasGenero.ResumeLayout(False)
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.fraGeneroEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGeneroEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.fraEstoqueGenero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueGenero.ResumeLayout(False)
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.fraGenero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGenero.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl3.ResumeLayout(False)
        Me.NavBarGroupControlContainer3.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsCR As dsCR
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DsProduto As dsProduto

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents generovendasBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents generoestoqueBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents LookUpEdit4 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GeneroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fraGeneroVendaGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl10 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl35 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblGeneroPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVendasGenero As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGenero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl37 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasTotal5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGeral5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraGeneroEstoqueGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl9 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblGeneroPE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraEstoqueGenero As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueGenero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl30 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueTotal5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueGeral5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraGenero As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents navImprimirVendas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl3 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer3 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
