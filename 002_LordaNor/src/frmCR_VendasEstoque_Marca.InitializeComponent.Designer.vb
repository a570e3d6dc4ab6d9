Partial Class frmCR_VendasEstoque_Marca
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_VendasEstoque_Marca))
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel5 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView5 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel6 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView6 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel7 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView7 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel8 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView8 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel9 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView9 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel10 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView10 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series6 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel11 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView11 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel12 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView12 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Me.marcavendasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New dsCR()
        Me.marcaestoqueBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.marcacategoriavendaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.marcacategoriaestoqueBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.categoriavendasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.categoriaestoqueBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraMarca = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.fraMarcaVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.DsProduto = New dsProduto()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarcaPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasMarca = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasMarca = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral = New DevExpress.XtraEditors.LabelControl()
        Me.fraMarcaEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl2 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarcaPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueMarca = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueMarca = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.fraMarcaCategoria = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.fraMarcaCategoriaVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl4 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarcaCategoriaPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasMarcaCategoria = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasMarcaCategoria = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral2 = New DevExpress.XtraEditors.LabelControl()
        Me.fraMarcaCategoriaEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl3 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarcaCategoriaPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueMarcaCategoria = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueMarcaCategoria = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral2 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCategoria = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.fraCategoriaVendaGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl6 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCategoriaPV = New DevExpress.XtraEditors.LabelControl()
        Me.fraVendasCategoria = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasCategoria = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasTotal3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVendasGeral3 = New DevExpress.XtraEditors.LabelControl()
        Me.fraCategoriaEstoqueGeral = New DevExpress.XtraEditors.GroupControl()
        Me.ChartControl5 = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.lblCategoriaPE = New DevExpress.XtraEditors.LabelControl()
        Me.fraEstoqueCategoria = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueCategoria = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueTotal3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEstoqueGeral3 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl47 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navImprimirVendas = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimirEstoque = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.marcavendasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marcaestoqueBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marcacategoriavendaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marcacategoriaestoqueBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.categoriavendasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.categoriaestoqueBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarca.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.fraMarcaVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarcaVendaGeral.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.fraVendasMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasMarca.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraMarcaEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarcaEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.fraEstoqueMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueMarca.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraMarcaCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarcaCategoria.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.Panel2.SuspendLayout()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.fraMarcaCategoriaVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarcaCategoriaVendaGeral.SuspendLayout()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.fraVendasMarcaCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasMarcaCategoria.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.fraMarcaCategoriaEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarcaCategoriaEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.fraEstoqueMarcaCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueMarcaCategoria.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.fraCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCategoria.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel1.SuspendLayout()
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.Panel2.SuspendLayout()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.fraCategoriaVendaGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCategoriaVendaGeral.SuspendLayout()
        CType(Me.ChartControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.fraVendasCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendasCategoria.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.fraCategoriaEstoqueGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCategoriaEstoqueGeral.SuspendLayout()
        CType(Me.ChartControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.fraEstoqueCategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEstoqueCategoria.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl47.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'marcavendasBindingSource1
        '
        Me.marcavendasBindingSource1.DataMember = "comp_marca_venda"
        Me.marcavendasBindingSource1.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'marcaestoqueBindingSource1
        '
        Me.marcaestoqueBindingSource1.DataMember = "comp_marca_estoque"
        Me.marcaestoqueBindingSource1.DataSource = Me.DsCR
        '
        'marcacategoriavendaBindingSource1
        '
        Me.marcacategoriavendaBindingSource1.DataMember = "comp_marcacategoria_venda"
        Me.marcacategoriavendaBindingSource1.DataSource = Me.DsCR
        '
        'marcacategoriaestoqueBindingSource2
        '
        Me.marcacategoriaestoqueBindingSource2.DataMember = "comp_marcacategoria_estoque"
        Me.marcacategoriaestoqueBindingSource2.DataSource = Me.DsCR
        '
        'categoriavendasBindingSource1
        '
        Me.categoriavendasBindingSource1.DataMember = "comp_categoria_venda"
        Me.categoriavendasBindingSource1.DataSource = Me.DsCR
        '
        'categoriaestoqueBindingSource2
        '
        Me.categoriaestoqueBindingSource2.DataMember = "comp_categoria_estoque"
        Me.categoriaestoqueBindingSource2.DataSource = Me.DsCR
        '
        'fraMarca
        '
        Me.fraMarca.Controls.Add(Me.SplitContainerControl1)
        Me.fraMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarca.Location = New System.Drawing.Point(0, 0)
        Me.fraMarca.Name = "fraMarca"
        Me.fraMarca.Size = New System.Drawing.Size(1000, 618)
        Me.fraMarca.TabIndex = 4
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.fraMarcaVendaGeral)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.fraMarcaEstoqueGeral)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(996, 614)
        Me.SplitContainerControl1.SplitterPosition = 490
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'fraMarcaVendaGeral
        '
        Me.fraMarcaVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMarcaVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMarcaVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraMarcaVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraMarcaVendaGeral.Controls.Add(Me.ChartControl1)
        Me.fraMarcaVendaGeral.Controls.Add(Me.PanelControl1)
        Me.fraMarcaVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarcaVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraMarcaVendaGeral.Name = "fraMarcaVendaGeral"
        Me.fraMarcaVendaGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraMarcaVendaGeral.TabIndex = 3
        Me.fraMarcaVendaGeral.Text = "marca"
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.DsProduto.categoria
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.LegendID = -1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "marca"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series1.DataSource = Me.marcavendasBindingSource1
        PieSeriesLabel1.TextPattern = "{A}: {VP:P2}"
        Series1.Label = PieSeriesLabel1
        Series1.Name = "Series 1"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "vendas"
        Series1.View = PieSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel2.TextPattern = "{VP:G4}"
        Me.ChartControl1.SeriesTemplate.Label = PieSeriesLabel2
        Me.ChartControl1.SeriesTemplate.View = PieSeriesView2
        Me.ChartControl1.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl1.TabIndex = 1
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.fraVendasMarca)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.lblMarcaPV)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl7.TabIndex = 3
        Me.GroupControl7.Text = "% Participação"
        '
        'lblMarcaPV
        '
        Me.lblMarcaPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarcaPV.Appearance.Options.UseFont = True
        Me.lblMarcaPV.Appearance.Options.UseTextOptions = True
        Me.lblMarcaPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarcaPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarcaPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarcaPV.Location = New System.Drawing.Point(2, 22)
        Me.lblMarcaPV.Name = "lblMarcaPV"
        Me.lblMarcaPV.Size = New System.Drawing.Size(96, 41)
        Me.lblMarcaPV.TabIndex = 1
        '
        'fraVendasMarca
        '
        Me.fraVendasMarca.Controls.Add(Me.lblVendasMarca)
        Me.fraVendasMarca.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasMarca.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasMarca.Name = "fraVendasMarca"
        Me.fraVendasMarca.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasMarca.TabIndex = 1
        Me.fraVendasMarca.Text = "Total NIKE"
        '
        'lblVendasMarca
        '
        Me.lblVendasMarca.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasMarca.Appearance.Options.UseFont = True
        Me.lblVendasMarca.Appearance.Options.UseTextOptions = True
        Me.lblVendasMarca.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasMarca.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasMarca.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasMarca.Name = "lblVendasMarca"
        Me.lblVendasMarca.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasMarca.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblVendasTotal)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Total OUTRAS"
        '
        'lblVendasTotal
        '
        Me.lblVendasTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal.Appearance.Options.UseFont = True
        Me.lblVendasTotal.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal.Name = "lblVendasTotal"
        Me.lblVendasTotal.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblVendasGeral)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Total"
        '
        'lblVendasGeral
        '
        Me.lblVendasGeral.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral.Appearance.Options.UseFont = True
        Me.lblVendasGeral.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral.Name = "lblVendasGeral"
        Me.lblVendasGeral.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral.TabIndex = 1
        '
        'fraMarcaEstoqueGeral
        '
        Me.fraMarcaEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMarcaEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMarcaEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraMarcaEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraMarcaEstoqueGeral.Controls.Add(Me.ChartControl2)
        Me.fraMarcaEstoqueGeral.Controls.Add(Me.PanelControl2)
        Me.fraMarcaEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarcaEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraMarcaEstoqueGeral.Name = "fraMarcaEstoqueGeral"
        Me.fraMarcaEstoqueGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraMarcaEstoqueGeral.TabIndex = 4
        Me.fraMarcaEstoqueGeral.Text = "Estoque"
        '
        'ChartControl2
        '
        Me.ChartControl2.DataSource = Me.DsProduto.categoria
        Me.ChartControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl2.Legend.LegendID = -1
        Me.ChartControl2.Legend.Name = "Default Legend"
        Me.ChartControl2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl2.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl2.Name = "ChartControl2"
        Series2.ArgumentDataMember = "marca"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series2.DataSource = Me.marcaestoqueBindingSource1
        PieSeriesLabel3.TextPattern = "{A}: {VP:P2}"
        Series2.Label = PieSeriesLabel3
        Series2.Name = "Series 1"
        Series2.SeriesID = 0
        Series2.ValueDataMembersSerializable = "vendas"
        Series2.View = PieSeriesView3
        Me.ChartControl2.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        PieSeriesLabel4.TextPattern = "{VP:G4}"
        Me.ChartControl2.SeriesTemplate.Label = PieSeriesLabel4
        Me.ChartControl2.SeriesTemplate.View = PieSeriesView4
        Me.ChartControl2.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl2.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Controls.Add(Me.fraEstoqueMarca)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl2.TabIndex = 3
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.lblMarcaPE)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl8.TabIndex = 4
        Me.GroupControl8.Text = "% Participação"
        '
        'lblMarcaPE
        '
        Me.lblMarcaPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarcaPE.Appearance.Options.UseFont = True
        Me.lblMarcaPE.Appearance.Options.UseTextOptions = True
        Me.lblMarcaPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarcaPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarcaPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarcaPE.Location = New System.Drawing.Point(2, 22)
        Me.lblMarcaPE.Name = "lblMarcaPE"
        Me.lblMarcaPE.Size = New System.Drawing.Size(96, 41)
        Me.lblMarcaPE.TabIndex = 1
        '
        'fraEstoqueMarca
        '
        Me.fraEstoqueMarca.Controls.Add(Me.lblEstoqueMarca)
        Me.fraEstoqueMarca.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueMarca.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueMarca.Name = "fraEstoqueMarca"
        Me.fraEstoqueMarca.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueMarca.TabIndex = 1
        Me.fraEstoqueMarca.Text = "Total NIKE"
        '
        'lblEstoqueMarca
        '
        Me.lblEstoqueMarca.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueMarca.Appearance.Options.UseFont = True
        Me.lblEstoqueMarca.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueMarca.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueMarca.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueMarca.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueMarca.Name = "lblEstoqueMarca"
        Me.lblEstoqueMarca.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueMarca.TabIndex = 1
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.lblEstoqueTotal)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal
        '
        Me.lblEstoqueTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal.Name = "lblEstoqueTotal"
        Me.lblEstoqueTotal.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblEstoqueGeral)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Total"
        '
        'lblEstoqueGeral
        '
        Me.lblEstoqueGeral.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral.Name = "lblEstoqueGeral"
        Me.lblEstoqueGeral.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral.TabIndex = 1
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
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Categoria", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.CategoriaBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.DropDownRows = 15
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Size = New System.Drawing.Size(194, 24)
        Me.LookUpEdit2.TabIndex = 0
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "categoria"
        Me.CategoriaBindingSource.DataSource = Me.DsProduto
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Marca", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.MarcaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.DropDownRows = 15
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(194, 24)
        Me.LookUpEdit1.TabIndex = 0
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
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
        'fraMarcaCategoria
        '
        Me.fraMarcaCategoria.Controls.Add(Me.SplitContainerControl3)
        Me.fraMarcaCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarcaCategoria.Location = New System.Drawing.Point(0, 0)
        Me.fraMarcaCategoria.Name = "fraMarcaCategoria"
        Me.fraMarcaCategoria.Size = New System.Drawing.Size(1000, 618)
        Me.fraMarcaCategoria.TabIndex = 6
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.fraMarcaCategoriaVendaGeral)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.fraMarcaCategoriaEstoqueGeral)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(996, 614)
        Me.SplitContainerControl3.SplitterPosition = 490
        Me.SplitContainerControl3.TabIndex = 5
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'fraMarcaCategoriaVendaGeral
        '
        Me.fraMarcaCategoriaVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMarcaCategoriaVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMarcaCategoriaVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraMarcaCategoriaVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraMarcaCategoriaVendaGeral.Controls.Add(Me.ChartControl4)
        Me.fraMarcaCategoriaVendaGeral.Controls.Add(Me.PanelControl5)
        Me.fraMarcaCategoriaVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarcaCategoriaVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraMarcaCategoriaVendaGeral.Name = "fraMarcaCategoriaVendaGeral"
        Me.fraMarcaCategoriaVendaGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraMarcaCategoriaVendaGeral.TabIndex = 3
        Me.fraMarcaCategoriaVendaGeral.Text = "marca_categoria"
        '
        'ChartControl4
        '
        Me.ChartControl4.DataSource = Me.DsProduto.categoria
        Me.ChartControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl4.Legend.LegendID = -1
        Me.ChartControl4.Legend.Name = "Default Legend"
        Me.ChartControl4.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl4.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl4.Name = "ChartControl4"
        Series3.ArgumentDataMember = "marca"
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series3.DataSource = Me.marcacategoriavendaBindingSource1
        PieSeriesLabel5.TextPattern = "{A}: {VP:P2}"
        Series3.Label = PieSeriesLabel5
        Series3.Name = "Series 1"
        Series3.SeriesID = 0
        Series3.ValueDataMembersSerializable = "vendas"
        Series3.View = PieSeriesView5
        Me.ChartControl4.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        PieSeriesLabel6.TextPattern = "{VP:G4}"
        Me.ChartControl4.SeriesTemplate.Label = PieSeriesLabel6
        Me.ChartControl4.SeriesTemplate.View = PieSeriesView6
        Me.ChartControl4.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl4.TabIndex = 1
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl16)
        Me.PanelControl5.Controls.Add(Me.fraVendasMarcaCategoria)
        Me.PanelControl5.Controls.Add(Me.GroupControl18)
        Me.PanelControl5.Controls.Add(Me.GroupControl19)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl5.TabIndex = 2
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.lblMarcaCategoriaPV)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl16.TabIndex = 3
        Me.GroupControl16.Text = "% Participação"
        '
        'lblMarcaCategoriaPV
        '
        Me.lblMarcaCategoriaPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarcaCategoriaPV.Appearance.Options.UseFont = True
        Me.lblMarcaCategoriaPV.Appearance.Options.UseTextOptions = True
        Me.lblMarcaCategoriaPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarcaCategoriaPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarcaCategoriaPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarcaCategoriaPV.Location = New System.Drawing.Point(2, 22)
        Me.lblMarcaCategoriaPV.Name = "lblMarcaCategoriaPV"
        Me.lblMarcaCategoriaPV.Size = New System.Drawing.Size(96, 41)
        Me.lblMarcaCategoriaPV.TabIndex = 1
        '
        'fraVendasMarcaCategoria
        '
        Me.fraVendasMarcaCategoria.Controls.Add(Me.lblVendasMarcaCategoria)
        Me.fraVendasMarcaCategoria.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasMarcaCategoria.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasMarcaCategoria.Name = "fraVendasMarcaCategoria"
        Me.fraVendasMarcaCategoria.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasMarcaCategoria.TabIndex = 1
        Me.fraVendasMarcaCategoria.Text = "Total NIKE"
        '
        'lblVendasMarcaCategoria
        '
        Me.lblVendasMarcaCategoria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasMarcaCategoria.Appearance.Options.UseFont = True
        Me.lblVendasMarcaCategoria.Appearance.Options.UseTextOptions = True
        Me.lblVendasMarcaCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasMarcaCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasMarcaCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasMarcaCategoria.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasMarcaCategoria.Name = "lblVendasMarcaCategoria"
        Me.lblVendasMarcaCategoria.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasMarcaCategoria.TabIndex = 1
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.lblVendasTotal2)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl18.TabIndex = 0
        Me.GroupControl18.Text = "Total OUTRAS"
        '
        'lblVendasTotal2
        '
        Me.lblVendasTotal2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal2.Appearance.Options.UseFont = True
        Me.lblVendasTotal2.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasTotal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal2.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal2.Name = "lblVendasTotal2"
        Me.lblVendasTotal2.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal2.TabIndex = 0
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.lblVendasGeral2)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl19.TabIndex = 4
        Me.GroupControl19.Text = "Total"
        '
        'lblVendasGeral2
        '
        Me.lblVendasGeral2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral2.Appearance.Options.UseFont = True
        Me.lblVendasGeral2.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGeral2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral2.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral2.Name = "lblVendasGeral2"
        Me.lblVendasGeral2.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral2.TabIndex = 1
        '
        'fraMarcaCategoriaEstoqueGeral
        '
        Me.fraMarcaCategoriaEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMarcaCategoriaEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMarcaCategoriaEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraMarcaCategoriaEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraMarcaCategoriaEstoqueGeral.Controls.Add(Me.ChartControl3)
        Me.fraMarcaCategoriaEstoqueGeral.Controls.Add(Me.PanelControl4)
        Me.fraMarcaCategoriaEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraMarcaCategoriaEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraMarcaCategoriaEstoqueGeral.Name = "fraMarcaCategoriaEstoqueGeral"
        Me.fraMarcaCategoriaEstoqueGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraMarcaCategoriaEstoqueGeral.TabIndex = 4
        Me.fraMarcaCategoriaEstoqueGeral.Text = "Estoque"
        '
        'ChartControl3
        '
        Me.ChartControl3.DataSource = Me.DsProduto.categoria
        Me.ChartControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl3.Legend.LegendID = -1
        Me.ChartControl3.Legend.Name = "Default Legend"
        Me.ChartControl3.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl3.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl3.Name = "ChartControl3"
        Series4.ArgumentDataMember = "marca"
        Series4.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series4.DataSource = Me.marcacategoriaestoqueBindingSource2
        PieSeriesLabel7.TextPattern = "{A}: {VP:P2}"
        Series4.Label = PieSeriesLabel7
        Series4.Name = "Series 1"
        Series4.SeriesID = 0
        Series4.ValueDataMembersSerializable = "vendas"
        Series4.View = PieSeriesView7
        Me.ChartControl3.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series4}
        PieSeriesLabel8.TextPattern = "{VP:G4}"
        Me.ChartControl3.SeriesTemplate.Label = PieSeriesLabel8
        Me.ChartControl3.SeriesTemplate.View = PieSeriesView8
        Me.ChartControl3.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl3.TabIndex = 2
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl5)
        Me.PanelControl4.Controls.Add(Me.fraEstoqueMarcaCategoria)
        Me.PanelControl4.Controls.Add(Me.GroupControl13)
        Me.PanelControl4.Controls.Add(Me.GroupControl14)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl4.TabIndex = 3
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblMarcaCategoriaPE)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "% Participação"
        '
        'lblMarcaCategoriaPE
        '
        Me.lblMarcaCategoriaPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarcaCategoriaPE.Appearance.Options.UseFont = True
        Me.lblMarcaCategoriaPE.Appearance.Options.UseTextOptions = True
        Me.lblMarcaCategoriaPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarcaCategoriaPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarcaCategoriaPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarcaCategoriaPE.Location = New System.Drawing.Point(2, 22)
        Me.lblMarcaCategoriaPE.Name = "lblMarcaCategoriaPE"
        Me.lblMarcaCategoriaPE.Size = New System.Drawing.Size(96, 41)
        Me.lblMarcaCategoriaPE.TabIndex = 1
        '
        'fraEstoqueMarcaCategoria
        '
        Me.fraEstoqueMarcaCategoria.Controls.Add(Me.lblEstoqueMarcaCategoria)
        Me.fraEstoqueMarcaCategoria.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueMarcaCategoria.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueMarcaCategoria.Name = "fraEstoqueMarcaCategoria"
        Me.fraEstoqueMarcaCategoria.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueMarcaCategoria.TabIndex = 1
        Me.fraEstoqueMarcaCategoria.Text = "Total NIKE"
        '
        'lblEstoqueMarcaCategoria
        '
        Me.lblEstoqueMarcaCategoria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueMarcaCategoria.Appearance.Options.UseFont = True
        Me.lblEstoqueMarcaCategoria.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueMarcaCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueMarcaCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueMarcaCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueMarcaCategoria.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueMarcaCategoria.Name = "lblEstoqueMarcaCategoria"
        Me.lblEstoqueMarcaCategoria.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueMarcaCategoria.TabIndex = 1
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.lblEstoqueTotal2)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl13.TabIndex = 0
        Me.GroupControl13.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal2
        '
        Me.lblEstoqueTotal2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal2.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal2.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueTotal2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal2.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal2.Name = "lblEstoqueTotal2"
        Me.lblEstoqueTotal2.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal2.TabIndex = 0
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.lblEstoqueGeral2)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl14.TabIndex = 5
        Me.GroupControl14.Text = "Total"
        '
        'lblEstoqueGeral2
        '
        Me.lblEstoqueGeral2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral2.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral2.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGeral2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral2.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral2.Name = "lblEstoqueGeral2"
        Me.lblEstoqueGeral2.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral2.TabIndex = 1
        '
        'fraCategoria
        '
        Me.fraCategoria.Controls.Add(Me.SplitContainerControl2)
        Me.fraCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCategoria.Location = New System.Drawing.Point(0, 0)
        Me.fraCategoria.Name = "fraCategoria"
        Me.fraCategoria.Size = New System.Drawing.Size(1000, 618)
        Me.fraCategoria.TabIndex = 7
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.fraCategoriaVendaGeral)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.fraCategoriaEstoqueGeral)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(996, 614)
        Me.SplitContainerControl2.SplitterPosition = 490
        Me.SplitContainerControl2.TabIndex = 5
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'fraCategoriaVendaGeral
        '
        Me.fraCategoriaVendaGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCategoriaVendaGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCategoriaVendaGeral.AppearanceCaption.Options.UseFont = True
        Me.fraCategoriaVendaGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraCategoriaVendaGeral.Controls.Add(Me.ChartControl6)
        Me.fraCategoriaVendaGeral.Controls.Add(Me.PanelControl7)
        Me.fraCategoriaVendaGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCategoriaVendaGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraCategoriaVendaGeral.Name = "fraCategoriaVendaGeral"
        Me.fraCategoriaVendaGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraCategoriaVendaGeral.TabIndex = 3
        Me.fraCategoriaVendaGeral.Text = "categoria"
        '
        'ChartControl6
        '
        Me.ChartControl6.DataSource = Me.DsProduto.categoria
        Me.ChartControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl6.Legend.LegendID = -1
        Me.ChartControl6.Legend.Name = "Default Legend"
        Me.ChartControl6.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl6.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl6.Name = "ChartControl6"
        Series5.ArgumentDataMember = "marca"
        Series5.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series5.DataSource = Me.categoriavendasBindingSource1
        PieSeriesLabel9.TextPattern = "{A}: {VP:P2}"
        Series5.Label = PieSeriesLabel9
        Series5.Name = "Series 1"
        Series5.SeriesID = 0
        Series5.ValueDataMembersSerializable = "vendas"
        Series5.View = PieSeriesView9
        Me.ChartControl6.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series5}
        PieSeriesLabel10.TextPattern = "{VP:G4}"
        Me.ChartControl6.SeriesTemplate.Label = PieSeriesLabel10
        Me.ChartControl6.SeriesTemplate.View = PieSeriesView10
        Me.ChartControl6.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl6.TabIndex = 1
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl23)
        Me.PanelControl7.Controls.Add(Me.fraVendasCategoria)
        Me.PanelControl7.Controls.Add(Me.GroupControl25)
        Me.PanelControl7.Controls.Add(Me.GroupControl26)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl7.TabIndex = 2
        '
        'GroupControl23
        '
        Me.GroupControl23.Controls.Add(Me.lblCategoriaPV)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl23.TabIndex = 3
        Me.GroupControl23.Text = "% Participação"
        '
        'lblCategoriaPV
        '
        Me.lblCategoriaPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoriaPV.Appearance.Options.UseFont = True
        Me.lblCategoriaPV.Appearance.Options.UseTextOptions = True
        Me.lblCategoriaPV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCategoriaPV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCategoriaPV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCategoriaPV.Location = New System.Drawing.Point(2, 22)
        Me.lblCategoriaPV.Name = "lblCategoriaPV"
        Me.lblCategoriaPV.Size = New System.Drawing.Size(96, 41)
        Me.lblCategoriaPV.TabIndex = 1
        '
        'fraVendasCategoria
        '
        Me.fraVendasCategoria.Controls.Add(Me.lblVendasCategoria)
        Me.fraVendasCategoria.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVendasCategoria.Location = New System.Drawing.Point(262, 2)
        Me.fraVendasCategoria.Name = "fraVendasCategoria"
        Me.fraVendasCategoria.Size = New System.Drawing.Size(122, 65)
        Me.fraVendasCategoria.TabIndex = 1
        Me.fraVendasCategoria.Text = "Total NIKE"
        '
        'lblVendasCategoria
        '
        Me.lblVendasCategoria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasCategoria.Appearance.Options.UseFont = True
        Me.lblVendasCategoria.Appearance.Options.UseTextOptions = True
        Me.lblVendasCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasCategoria.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasCategoria.Name = "lblVendasCategoria"
        Me.lblVendasCategoria.Size = New System.Drawing.Size(118, 41)
        Me.lblVendasCategoria.TabIndex = 1
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.lblVendasTotal3)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl25.TabIndex = 0
        Me.GroupControl25.Text = "Total OUTRAS"
        '
        'lblVendasTotal3
        '
        Me.lblVendasTotal3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasTotal3.Appearance.Options.UseFont = True
        Me.lblVendasTotal3.Appearance.Options.UseTextOptions = True
        Me.lblVendasTotal3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasTotal3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasTotal3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasTotal3.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasTotal3.Name = "lblVendasTotal3"
        Me.lblVendasTotal3.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasTotal3.TabIndex = 0
        '
        'GroupControl26
        '
        Me.GroupControl26.Controls.Add(Me.lblVendasGeral3)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl26.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl26.TabIndex = 4
        Me.GroupControl26.Text = "Total"
        '
        'lblVendasGeral3
        '
        Me.lblVendasGeral3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendasGeral3.Appearance.Options.UseFont = True
        Me.lblVendasGeral3.Appearance.Options.UseTextOptions = True
        Me.lblVendasGeral3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendasGeral3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVendasGeral3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendasGeral3.Location = New System.Drawing.Point(2, 22)
        Me.lblVendasGeral3.Name = "lblVendasGeral3"
        Me.lblVendasGeral3.Size = New System.Drawing.Size(126, 41)
        Me.lblVendasGeral3.TabIndex = 1
        '
        'fraCategoriaEstoqueGeral
        '
        Me.fraCategoriaEstoqueGeral.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCategoriaEstoqueGeral.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCategoriaEstoqueGeral.AppearanceCaption.Options.UseFont = True
        Me.fraCategoriaEstoqueGeral.AppearanceCaption.Options.UseForeColor = True
        Me.fraCategoriaEstoqueGeral.Controls.Add(Me.ChartControl5)
        Me.fraCategoriaEstoqueGeral.Controls.Add(Me.PanelControl6)
        Me.fraCategoriaEstoqueGeral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCategoriaEstoqueGeral.Location = New System.Drawing.Point(0, 0)
        Me.fraCategoriaEstoqueGeral.Name = "fraCategoriaEstoqueGeral"
        Me.fraCategoriaEstoqueGeral.Size = New System.Drawing.Size(490, 610)
        Me.fraCategoriaEstoqueGeral.TabIndex = 4
        Me.fraCategoriaEstoqueGeral.Text = "Estoque"
        '
        'ChartControl5
        '
        Me.ChartControl5.DataSource = Me.DsProduto.categoria
        Me.ChartControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl5.Legend.LegendID = -1
        Me.ChartControl5.Legend.Name = "Default Legend"
        Me.ChartControl5.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl5.Location = New System.Drawing.Point(2, 26)
        Me.ChartControl5.Name = "ChartControl5"
        Series6.ArgumentDataMember = "marca"
        Series6.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        Series6.DataSource = Me.categoriaestoqueBindingSource2
        PieSeriesLabel11.TextPattern = "{A}: {VP:P2}"
        Series6.Label = PieSeriesLabel11
        Series6.Name = "Series 1"
        Series6.SeriesID = 0
        Series6.ValueDataMembersSerializable = "vendas"
        Series6.View = PieSeriesView11
        Me.ChartControl5.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series6}
        PieSeriesLabel12.TextPattern = "{VP:G4}"
        Me.ChartControl5.SeriesTemplate.Label = PieSeriesLabel12
        Me.ChartControl5.SeriesTemplate.View = PieSeriesView12
        Me.ChartControl5.Size = New System.Drawing.Size(486, 513)
        Me.ChartControl5.TabIndex = 2
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl12)
        Me.PanelControl6.Controls.Add(Me.fraEstoqueCategoria)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Controls.Add(Me.GroupControl21)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(2, 539)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(486, 69)
        Me.PanelControl6.TabIndex = 3
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.lblCategoriaPE)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(384, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(100, 65)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "% Participação"
        '
        'lblCategoriaPE
        '
        Me.lblCategoriaPE.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoriaPE.Appearance.Options.UseFont = True
        Me.lblCategoriaPE.Appearance.Options.UseTextOptions = True
        Me.lblCategoriaPE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCategoriaPE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCategoriaPE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCategoriaPE.Location = New System.Drawing.Point(2, 22)
        Me.lblCategoriaPE.Name = "lblCategoriaPE"
        Me.lblCategoriaPE.Size = New System.Drawing.Size(96, 41)
        Me.lblCategoriaPE.TabIndex = 1
        '
        'fraEstoqueCategoria
        '
        Me.fraEstoqueCategoria.Controls.Add(Me.lblEstoqueCategoria)
        Me.fraEstoqueCategoria.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEstoqueCategoria.Location = New System.Drawing.Point(262, 2)
        Me.fraEstoqueCategoria.Name = "fraEstoqueCategoria"
        Me.fraEstoqueCategoria.Size = New System.Drawing.Size(122, 65)
        Me.fraEstoqueCategoria.TabIndex = 1
        Me.fraEstoqueCategoria.Text = "Total NIKE"
        '
        'lblEstoqueCategoria
        '
        Me.lblEstoqueCategoria.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueCategoria.Appearance.Options.UseFont = True
        Me.lblEstoqueCategoria.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueCategoria.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueCategoria.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueCategoria.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueCategoria.Name = "lblEstoqueCategoria"
        Me.lblEstoqueCategoria.Size = New System.Drawing.Size(118, 41)
        Me.lblEstoqueCategoria.TabIndex = 1
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.lblEstoqueTotal3)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl17.TabIndex = 0
        Me.GroupControl17.Text = "Total OUTRAS"
        '
        'lblEstoqueTotal3
        '
        Me.lblEstoqueTotal3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueTotal3.Appearance.Options.UseFont = True
        Me.lblEstoqueTotal3.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueTotal3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueTotal3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueTotal3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueTotal3.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueTotal3.Name = "lblEstoqueTotal3"
        Me.lblEstoqueTotal3.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueTotal3.TabIndex = 0
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.lblEstoqueGeral3)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(130, 65)
        Me.GroupControl21.TabIndex = 5
        Me.GroupControl21.Text = "Total"
        '
        'lblEstoqueGeral3
        '
        Me.lblEstoqueGeral3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstoqueGeral3.Appearance.Options.UseFont = True
        Me.lblEstoqueGeral3.Appearance.Options.UseTextOptions = True
        Me.lblEstoqueGeral3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstoqueGeral3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstoqueGeral3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEstoqueGeral3.Location = New System.Drawing.Point(2, 22)
        Me.lblEstoqueGeral3.Name = "lblEstoqueGeral3"
        Me.lblEstoqueGeral3.Size = New System.Drawing.Size(126, 41)
        Me.lblEstoqueGeral3.TabIndex = 1
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl2.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl2.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(210, 2)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTabControl2.Size = New System.Drawing.Size(1002, 658)
        Me.XtraTabControl2.TabIndex = 23
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7})
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.fraMarca)
        Me.XtraTabPage5.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1000, 618)
        Me.XtraTabPage5.Text = "Marca"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.fraCategoria)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1000, 618)
        Me.XtraTabPage6.Text = "Categoria"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.fraMarcaCategoria)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1000, 618)
        Me.XtraTabPage7.Text = "Marca/Categoria"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.XtraTabControl2)
        Me.PanelControl3.Controls.Add(Me.NavBarControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(114, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1214, 662)
        Me.PanelControl3.TabIndex = 24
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
        Me.NavBarControl2.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 658)
        Me.NavBarControl2.TabIndex = 43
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
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 625)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.GroupControl4)
        Me.PanelControl17.Controls.Add(Me.GroupControl9)
        Me.PanelControl17.Controls.Add(Me.GroupControl47)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 625)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton2)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 177)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 123)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 54)
        Me.GroupControl4.TabIndex = 19
        Me.GroupControl4.Text = "Categoria"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 54)
        Me.GroupControl9.TabIndex = 17
        Me.GroupControl9.Text = "Marca"
        '
        'GroupControl47
        '
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl47.Controls.Add(Me.dtFinal)
        Me.GroupControl47.Controls.Add(Me.LabelControl9)
        Me.GroupControl47.Controls.Add(Me.LabelControl10)
        Me.GroupControl47.Controls.Add(Me.dtInicio)
        Me.GroupControl47.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl47.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl47.TabIndex = 1
        Me.GroupControl47.Text = "Período de Vendas"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(104, 24)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl9.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl9.TabIndex = 14
        Me.LabelControl9.Text = "ATÉ:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(5, 24)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl10.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "DE:"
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
        Me.NavBarControl1.TabIndex = 25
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
        'frmCR_VendasEstoque_Marca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1328, 662)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_VendasEstoque_Marca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gráficos de Vendas/Estoque Marca e Categoria"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.marcavendasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marcaestoqueBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marcacategoriavendaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marcacategoriaestoqueBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.categoriavendasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.categoriaestoqueBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarca.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.fraMarcaVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarcaVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.fraVendasMarca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasMarca.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraMarcaEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarcaEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.fraEstoqueMarca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueMarca.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMarcaCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarcaCategoria.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.fraMarcaCategoriaVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarcaCategoriaVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.fraVendasMarcaCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasMarcaCategoria.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.fraMarcaCategoriaEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarcaCategoriaEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.fraEstoqueMarcaCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueMarcaCategoria.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.fraCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCategoria.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.fraCategoriaVendaGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCategoriaVendaGeral.ResumeLayout(False)
        CType(PieSeriesLabel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.fraVendasCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendasCategoria.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.fraCategoriaEstoqueGeral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCategoriaEstoqueGeral.ResumeLayout(False)
        CType(PieSeriesLabel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.fraEstoqueCategoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEstoqueCategoria.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        Me.GroupControl47.PerformLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
