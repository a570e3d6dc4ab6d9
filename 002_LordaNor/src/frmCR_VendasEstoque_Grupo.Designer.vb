<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCR_VendasEstoque_Grupo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasEstoque_Grupo))
        Me.grupovendasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.grupoestoqueBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.fraGrupo = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.fraGrupoVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl8 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl()
        Me.lblGrupoPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasGrupo = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGrupo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral4 = New DevExpress.XtraEditors.LabelControl()
        Me.fraGrupoEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl7 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.lblGrupoPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueGrupo = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGrupo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimirVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl48 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grupovendasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grupoestoqueBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.fraGrupoVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupoVendaGeral.SuspendLayout()
        CType(Me.ChartControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.fraVendasGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasGrupo.SuspendLayout()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.fraGrupoEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupoEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.fraEstoqueGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueGrupo.SuspendLayout()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl48.SuspendLayout()
        Me.SuspendLayout()
        '
        'grupovendasBindingSource1
        '
        Me.grupovendasBindingSource1.DataMember = "comp_grupo_venda"
        Me.grupovendasBindingSource1.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grupoestoqueBindingSource2
        '
        Me.grupoestoqueBindingSource2.DataMember = "comp_grupo_estoque"
        Me.grupoestoqueBindingSource2.DataSource = Me.DsCR
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit3.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit3.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit3.Properties.DataSource = Me.GrupoBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descricao"
        Me.LookUpEdit3.Properties.DropDownRows = 15
        Me.LookUpEdit3.Properties.ValueMember = "codigo"
        Me.LookUpEdit3.Size = New System.Drawing.Size(194, 24)
        Me.LookUpEdit3.TabIndex = 0
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "grupo"
        Me.GrupoBindingSource.DataSource = Me.DsProduto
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
        'fraGrupo
        '
        Me.fraGrupo.Controls.Add(Me.SplitContainerControl1)
        Me.fraGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGrupo.Location = New System.Drawing.Point(2, 2)
        Me.fraGrupo.Name = "fraGrupo"
        Me.fraGrupo.Size = New System.Drawing.Size(1002, 658)
        Me.fraGrupo.TabIndex = 8
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.fraGrupoVendaGeral)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.fraGrupoEstoqueGeral)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(998, 654)
        Me.SplitContainerControl1.SplitterPosition = 491
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'fraGrupoVendaGeral
        '
        Me.fraGrupoVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupoVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupoVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraGrupoVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupoVendaGeral.Controls.Add(Me.ChartControl8)
        Me.fraGrupoVendaGeral.Controls.Add(Me.PanelControl9)
        Me.fraGrupoVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGrupoVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraGrupoVendaGeral.Name = "fraGrupoVendaGeral"
        Me.fraGrupoVendaGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraGrupoVendaGeral.TabIndex = 3
        Me.fraGrupoVendaGeral.Text = "grupo"
        '
        'ChartControl8
        '
        Me.ChartControl8.DataSource = Me.DsProduto.categoria
        Me.ChartControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl8.Legend.LegendID = -1
        Me.ChartControl8.Legend.Name = "Default Legend"
        Me.ChartControl8.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl8.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl8.Name = "ChartControl8"
        Series1.ArgumentDataMember = "marca"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.grupovendasBindingSource1
        PieSeriesLabel1.TextPattern = "{A}: {VP:P2}"
        Series1.Label = PieSeriesLabel1
        Series1.Name = "Series 1"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "vendas"
        Series1.View = PieSeriesView1
        Me.ChartControl8.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl8.SeriesTemplate.Label = PieSeriesLabel2
        Me.ChartControl8.SeriesTemplate.View = PieSeriesView2
        Me.ChartControl8.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl8.TabIndex = 1
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl29)
        Me.PanelControl9.Controls.Add(Me.fraVendasGrupo)
        Me.PanelControl9.Controls.Add(Me.GroupControl31)
        Me.PanelControl9.Controls.Add(Me.GroupControl32)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl9.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl9.TabIndex = 2
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.lblGrupoPV)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl29.TabIndex = 3
        Me.GroupControl29.Text = "% Participação"
        '
        'lblGrupoPV
        '
        Me.lblGrupoPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrupoPV.Appearance.Options.UseFont = True
        Me.lblGrupoPV.Appearance.Options.UseTextOptions = True
        Me.lblGrupoPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGrupoPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGrupoPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGrupoPV.Location = New System.Drawing.Point(2, 22)
        Me.lblGrupoPV.Name = "lblGrupoPV"
        Me.lblGrupoPV.Size = New System.Drawing.Size(96, 41)
        Me.lblGrupoPV.TabIndex = 1
        '
        'fraVendasGrupo
        '
        Me.fraVendasGrupo.Controls.Add(Me.lblVendasGrupo)
        Me.fraVendasGrupo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasGrupo.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasGrupo.Name = "fraVendasGrupo"
        Me.fraVendasGrupo.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasGrupo.TabIndex = 1
        Me.fraVendasGrupo.Text = "Total NIKE"
        '
        'lblVendasGrupo
        '
        Me.lblVendasGrupo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGrupo.Appearance.Options.UseFont = True
        Me.lblVendasGrupo.Appearance.Options.UseTextOptions = True
        Me.lblVendasGrupo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGrupo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGrupo.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGrupo.Name = "lblVendasGrupo"
        Me.lblVendasGrupo.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasGrupo.TabIndex = 1
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.lblVendasTotal4)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl31.TabIndex = 0
        Me.GroupControl31.Text = "Total OUTRAS"
        '
        'lblVendasTotal4
        '
        Me.lblVendasTotal4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal4.Appearance.Options.UseFont = True
        Me.lblVendasTotal4.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasTotal4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal4.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal4.Name = "lblVendasTotal4"
        Me.lblVendasTotal4.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal4.TabIndex = 0
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.lblVendasGeral4)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl32.TabIndex = 4
        Me.GroupControl32.Text = "Total"
        '
        'lblVendasGeral4
        '
        Me.lblVendasGeral4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral4.Appearance.Options.UseFont = True
        Me.lblVendasGeral4.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGeral4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral4.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral4.Name = "lblVendasGeral4"
        Me.lblVendasGeral4.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral4.TabIndex = 1
        '
        'fraGrupoEstoqueGeral
        '
        Me.fraGrupoEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupoEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupoEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraGrupoEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupoEstoqueGeral.Controls.Add(Me.ChartControl7)
        Me.fraGrupoEstoqueGeral.Controls.Add(Me.PanelControl8)
        Me.fraGrupoEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGrupoEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraGrupoEstoqueGeral.Name = "fraGrupoEstoqueGeral"
        Me.fraGrupoEstoqueGeral.Size = New System.Drawing.Size(491, 650)
        Me.fraGrupoEstoqueGeral.TabIndex = 4
        Me.fraGrupoEstoqueGeral.Text = "Estoque"
        '
        'ChartControl7
        '
        Me.ChartControl7.DataSource = Me.DsProduto.categoria
        Me.ChartControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl7.Legend.LegendID = -1
        Me.ChartControl7.Legend.Name = "Default Legend"
        Me.ChartControl7.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl7.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl7.Name = "ChartControl7"
        Series2.ArgumentDataMember = "marca"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series2.DataSource = Me.grupoestoqueBindingSource2
        PieSeriesLabel3.TextPattern = "{A}: {VP:P2}"
        Series2.Label = PieSeriesLabel3
        Series2.Name = "Series 1"
        Series2.SeriesID = 0
        Series2.ValueDataMembersSerializable = "vendas"
        Series2.View = PieSeriesView3
        Me.ChartControl7.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        PieSeriesLabel4.TextPattern = "{VP:G4}"
        Me.ChartControl7.SeriesTemplate.Label = PieSeriesLabel4
        Me.ChartControl7.SeriesTemplate.View = PieSeriesView4
        Me.ChartControl7.Size = New System.Drawing.Size(487, 553)
        Me.ChartControl7.TabIndex = 2
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl15)
        Me.PanelControl8.Controls.Add(Me.fraEstoqueGrupo)
        Me.PanelControl8.Controls.Add(Me.GroupControl24)
        Me.PanelControl8.Controls.Add(Me.GroupControl27)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(2, 579)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(487, 69)
        Me.PanelControl8.TabIndex = 3
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.lblGrupoPE)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl15.TabIndex = 4
        Me.GroupControl15.Text = "% Participação"
        '
        'lblGrupoPE
        '
        Me.lblGrupoPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrupoPE.Appearance.Options.UseFont = True
        Me.lblGrupoPE.Appearance.Options.UseTextOptions = True
        Me.lblGrupoPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblGrupoPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblGrupoPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGrupoPE.Location = New System.Drawing.Point(2, 22)
        Me.lblGrupoPE.Name = "lblGrupoPE"
        Me.lblGrupoPE.Size = New System.Drawing.Size(96, 41)
        Me.lblGrupoPE.TabIndex = 1
        '
        'fraEstoqueGrupo
        '
        Me.fraEstoqueGrupo.Controls.Add(Me.lblEstoqueGrupo)
        Me.fraEstoqueGrupo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueGrupo.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueGrupo.Name = "fraEstoqueGrupo"
        Me.fraEstoqueGrupo.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueGrupo.TabIndex = 1
        Me.fraEstoqueGrupo.Text = "Total NIKE"
        '
        'lblEstoqueGrupo
        '
        Me.lblEstoqueGrupo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGrupo.Appearance.Options.UseFont = True
        Me.lblEstoqueGrupo.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGrupo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGrupo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGrupo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGrupo.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGrupo.Name = "lblEstoqueGrupo"
        Me.lblEstoqueGrupo.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueGrupo.TabIndex = 1
        '
        'GroupControl24
        '
        Me.GroupControl24.Controls.Add(Me.lblEstoqueTotal4)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl24.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl24.TabIndex = 0
        Me.GroupControl24.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal4
        '
        Me.lblEstoqueTotal4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal4.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal4.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueTotal4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal4.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal4.Name = "lblEstoqueTotal4"
        Me.lblEstoqueTotal4.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal4.TabIndex = 0
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.lblEstoqueGeral4)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl27.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl27.TabIndex = 5
        Me.GroupControl27.Text = "Total"
        '
        'lblEstoqueGeral4
        '
        Me.lblEstoqueGeral4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral4.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral4.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGeral4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral4.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral4.Name = "lblEstoqueGeral4"
        Me.lblEstoqueGeral4.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral4.TabIndex = 1
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton4.TabIndex = 18
        Me.SimpleButton4.Text = "Filtrar"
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
        Me.NavBarControl1.TabIndex = 27
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navPrincipal.Caption = "Opções"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirVendas), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimirEstoque), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        Me.navPrincipal.NavigationPaneVisible = False
        '
        'navImprimirVendas
        '
        Me.navImprimirVendas.Appearance.Options.UseTextOptions = True
        Me.navImprimirVendas.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImprimirVendas.Caption = "Imprimir Exportar Vendas"
        Me.navImprimirVendas.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirVendas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirVendas.Name = "navImprimirVendas"
        '
        'navImprimirEstoque
        '
        Me.navImprimirEstoque.Appearance.Options.UseTextOptions = True
        Me.navImprimirEstoque.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.navImprimirEstoque.Caption = "Imprimir Exportar Estoque"
        Me.navImprimirEstoque.ImageOptions.SvgImage = CType(resources.GetObject("navImprimirEstoque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimirEstoque.Name = "navImprimirEstoque"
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
        Me.PanelControl1.Controls.Add(Me.fraGrupo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(322, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1006, 662)
        Me.PanelControl1.TabIndex = 28
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer2)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(114, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 662)
        Me.NavBarControl2.TabIndex = 44
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup1.Appearance.Options.UseFont = True
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer2
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 583
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarGroupControlContainer2
        '
        Me.NavBarGroupControlContainer2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer2.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer2.Controls.Add(Me.PanelControl2)
        Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
        Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(208, 629)
        Me.NavBarGroupControlContainer2.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl14)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl48)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(208, 629)
        Me.PanelControl2.TabIndex = 0
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.SimpleButton4)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(2, 123)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl14.TabIndex = 31
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.LookUpEdit3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 54)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Grupo"
        '
        'GroupControl48
        '
        Me.GroupControl48.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl48.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl48.AppearanceCaption.Options.UseFont = True
        Me.GroupControl48.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl48.Controls.Add(Me.dtFinal)
        Me.GroupControl48.Controls.Add(Me.LabelControl3)
        Me.GroupControl48.Controls.Add(Me.LabelControl4)
        Me.GroupControl48.Controls.Add(Me.dtInicio)
        Me.GroupControl48.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl48.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl48.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl48.Name = "GroupControl48"
        Me.GroupControl48.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl48.TabIndex = 1
        Me.GroupControl48.Text = "Período de Vendas"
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
        'frmCR_VendasEstoque_Grupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1328, 662)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasEstoque_Grupo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráficos de Vendas/Estoque Grupo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grupovendasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grupoestoqueBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.fraGrupoVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupoVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.fraVendasGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasGrupo.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.fraGrupoEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupoEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.fraEstoqueGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueGrupo.ResumeLayout(False)
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        Me.GroupControl48.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsCR As dsCR
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DsProduto As dsProduto
    Friend WithEvents fraGrupo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraGrupoEstoqueGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl7 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblGrupoPE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraEstoqueGrupo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueGrupo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueTotal4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl27 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEstoqueGeral4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraGrupoVendaGeral As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChartControl8 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl29 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblGrupoPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraVendasGrupo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGrupo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasTotal4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVendasGeral4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grupovendasBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents grupoestoqueBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents LookUpEdit3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GrupoBindingSource As BindingSource
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents navImprimirVendas As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimirEstoque As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl48 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
