Partial Class frmInicial
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
        InitializeRibbon()
        ' carregar_dataset limpa as tabelas antes de recarregá-las.
        tbControle = DsLogin.controle
        tbParametros = DsCadastros.parametros
    End Sub

    ' Cria os controles que as outras partes de frmInicial declaram.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ribGeral = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ParametrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLocal = New LordaNor.dsLocal()
        Me.controleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.TileItem51 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem23 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem98 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup24 = New DevExpress.XtraEditors.TileGroup()
        Me.lblNomeRede = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblVersao = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.fraRodape = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage10 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage11 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdLogout = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.RepositoryItemRibbonSearchEdit1 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribVendasGrupoZenmetec = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMassaDadosZenmetec = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem53 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem323 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem324 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem325 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem326 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem327 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem329 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem328 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem84 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem88 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem89 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem16 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem90 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem91 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem17 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem93 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem94 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem95 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem96 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem97 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem98 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem99 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem100 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem101 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem102 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem18 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem103 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem104 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem105 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem106 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem107 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem108 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem109 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem110 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem19 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem111 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem112 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem113 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem114 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem115 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribVendasDorviRio = New DevExpress.XtraBars.BarButtonItem()
        Me.ribEstoqueDrasalin = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem118 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem20 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem119 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem120 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribConciliacao = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem121 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem21 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem122 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem123 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem124 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem116 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem117 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem125 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem126 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem127 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem128 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem129 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem130 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem22 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem131 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem132 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem133 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem134 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem135 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem136 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribDraveVex01 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarSubItem23 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem137 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem138 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem139 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribfolhaPagamento = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem140 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem141 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem142 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem143 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem144 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem145 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem24 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem146 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem147 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem148 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem149 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem150 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem151 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem152 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribfolhaPagamentoApoio = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem153 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem154 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem25 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem155 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem156 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem157 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem158 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem159 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem26 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem160 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem161 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem27 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem162 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem163 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem164 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem165 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem166 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem167 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem168 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem28 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem169 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem170 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem171 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem29 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem172 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem173 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem174 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem175 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem176 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem177 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem178 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem30 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem179 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem180 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem181 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem182 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem183 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem184 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem185 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem186 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem31 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem187 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribPaulistanas01 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem189 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem190 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem191 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem32 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem192 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem193 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem194 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem195 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem196 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem33 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem197 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem198 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem199 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem200 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem201 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem202 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem203 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem204 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem205 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem206 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem34 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem207 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem208 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem209 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem210 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem211 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem212 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem213 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem214 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem215 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem35 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem216 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem217 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem218 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem219 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem220 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem221 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem222 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem223 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem36 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem224 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem225 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem226 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup34 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem227 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem37 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem228 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem229 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem230 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem231 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem232 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem233 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem234 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem38 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem235 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem236 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem237 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem238 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem39 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem239 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem240 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem241 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem242 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem243 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem244 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem245 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem246 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup36 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarSubItem40 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem247 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem248 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem249 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem250 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem251 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem252 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup37 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem188 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem253 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem254 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup38 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem255 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem256 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem257 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem258 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem259 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem41 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem265 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem266 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem267 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem260 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem261 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem262 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem263 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem42 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem264 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup39 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup40 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup41 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem268 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem269 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem270 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribAtributos = New DevExpress.XtraBars.BarSubItem()
        Me.ribatrib01 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib02 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib03 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib04 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib05 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib06 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib07 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribatrib08 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem271 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemRibbonSearchEdit2 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.BarButtonItem272 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP01 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP02 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribPersonalizado = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup42 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribP03 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP04 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP05 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP06 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP07 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP08 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP09 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP10 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP11 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemRibbonSearchEdit3 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.ribImagemPadrao = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem273 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem274 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem275 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem43 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem276 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem277 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem278 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem279 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem44 = New DevExpress.XtraBars.BarSubItem()
        Me.ribNapp = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem45 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPageGroup43 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.groupNapp = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup45 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem281 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem282 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem285 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem286 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem287 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem288 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem289 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribVELMEREX = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem46 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem283 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem284 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP13 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP14 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribP15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemRibbonSearchEdit4 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.RepositoryItemRibbonSearchEdit5 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.BarButtonItem280 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem290 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribNappCadastrar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem291 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem292 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem293 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem47 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem294 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem295 = New DevExpress.XtraBars.BarButtonItem()
        Me.fraProcessosMarketplace = New DevExpress.XtraEditors.PanelControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.MpgraficoinicialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMPAuto = New LordaNor.dsMPAuto()
        Me.ChartControl2 = New DevExpress.XtraCharts.ChartControl()
        Me.MpgraficotarefasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdRefreshMP = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdContaCanal = New DevExpress.XtraBars.BarButtonItem()
        Me.grupoAvancado = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem296 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem298 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem297 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPedidosInternos = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAtualizacaoEstoqueMP = New DevExpress.XtraEditors.LabelControl()
        Me.timerEstoqueMP = New System.Windows.Forms.Timer(Me.components)
        Me.BarSubItem48 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem299 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem300 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem49 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem301 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem302 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdPedidosFull = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem303 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem304 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem305 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem50 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem306 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem307 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem308 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdInstanciasWA = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem309 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem310 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem311 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem312 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem313 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem51 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem314 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem315 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem316 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTrocarSenha = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem52 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem317 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem318 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem319 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem320 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem321 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup44 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem322 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribPlanilhaVersao = New DevExpress.XtraBars.BarButtonItem()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        CType(Me.ribGeral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpgraficoinicialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpgraficotarefasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraRodape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraProcessosMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRodape.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.fraProcessosMarketplace.SuspendLayout()
        Me.SuspendLayout()
        '
        'ribGeral
        '
        Me.ribGeral.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarSubItem1, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, _
            Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarSubItem2, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarSubItem3, Me.BarButtonItem13, _
            Me.BarButtonItem14, Me.BarSubItem4, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.cmdLogout, Me.BarButtonItem19, _
            Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarSubItem5, Me.BarButtonItem25, Me.BarButtonItem26, _
            Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarSubItem6, Me.BarButtonItem30, Me.BarSubItem7, Me.BarButtonItem31, Me.BarButtonItem32, _
            Me.BarButtonItem33, Me.BarButtonItem34, Me.BarSubItem8, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, _
            Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarSubItem9, Me.BarButtonItem45, Me.BarButtonItem46, _
            Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarSubItem10, Me.BarButtonItem50, Me.BarButtonItem59, Me.BarButtonItem60, Me.BarButtonItem61, _
            Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, _
            Me.BarButtonItem62, Me.BarButtonItem63, Me.BarSubItem11, Me.BarButtonItem64, Me.BarButtonItem65, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem68, _
            Me.BarSubItem12, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem75, _
            Me.BarButtonItem76, Me.BarSubItem13, Me.BarButtonItem77, Me.BarButtonItem78, Me.BarSubItem14, Me.ribVendasGrupoZenmetec, Me.cmdMassaDadosZenmetec, Me.BarSubItem53, _
            Me.BarButtonItem323, Me.BarButtonItem324, Me.BarButtonItem325, Me.BarButtonItem326, Me.BarButtonItem327, Me.BarButtonItem329, Me.BarButtonItem328, Me.BarButtonItem79, _
            Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem82, Me.BarButtonItem83, Me.BarButtonItem84, Me.BarButtonItem85, Me.BarSubItem15, Me.BarButtonItem86, _
            Me.BarButtonItem87, Me.BarButtonItem88, Me.BarButtonItem89, Me.BarSubItem16, Me.BarButtonItem90, Me.BarButtonItem91, Me.BarSubItem17, Me.BarButtonItem92, _
            Me.BarButtonItem93, Me.BarButtonItem94, Me.BarButtonItem95, Me.BarButtonItem96, Me.BarButtonItem97, Me.BarButtonItem98, Me.BarButtonItem99, Me.BarButtonItem100, _
            Me.BarButtonItem101, Me.BarButtonItem102, Me.BarSubItem18, Me.BarButtonItem103, Me.BarButtonItem104, Me.BarButtonItem105, Me.BarButtonItem106, Me.BarButtonItem107, _
            Me.BarButtonItem108, Me.BarButtonItem109, Me.BarButtonItem110, Me.BarSubItem19, Me.BarButtonItem111, Me.BarButtonItem112, Me.BarButtonItem113, Me.BarButtonItem114, _
            Me.BarButtonItem115, Me.ribVendasDorviRio, Me.ribEstoqueDrasalin, Me.BarButtonItem118, Me.BarSubItem20, Me.BarButtonItem119, Me.BarButtonItem120, Me.BarButtonItem121, _
            Me.BarSubItem21, Me.BarButtonItem122, Me.BarButtonItem123, Me.BarButtonItem124, Me.BarButtonItem116, Me.BarButtonItem117, Me.BarButtonItem125, Me.BarButtonItem126, _
            Me.BarButtonItem127, Me.BarButtonItem128, Me.BarButtonItem129, Me.BarButtonItem130, Me.BarSubItem22, Me.BarButtonItem131, Me.BarButtonItem132, Me.BarButtonItem133, _
            Me.BarButtonItem134, Me.BarButtonItem135, Me.BarButtonItem136, Me.ribDraveVex01, Me.BarSubItem23, Me.BarButtonItem137, Me.BarButtonItem138, Me.BarButtonItem139, _
            Me.BarButtonItem140, Me.BarButtonItem141, Me.BarButtonItem142, Me.BarButtonItem143, Me.BarButtonItem144, Me.BarButtonItem145, Me.BarSubItem24, Me.BarButtonItem146, _
            Me.BarButtonItem147, Me.BarButtonItem148, Me.BarButtonItem149, Me.BarButtonItem150, Me.BarButtonItem151, Me.BarButtonItem152, Me.BarButtonItem153, Me.BarButtonItem154, _
            Me.BarSubItem25, Me.BarButtonItem155, Me.BarButtonItem156, Me.BarButtonItem157, Me.BarButtonItem158, Me.BarButtonItem159, Me.BarSubItem26, Me.BarButtonItem160, _
            Me.BarButtonItem161, Me.BarSubItem27, Me.BarButtonItem162, Me.BarButtonItem163, Me.BarButtonItem164, Me.BarButtonItem165, Me.BarButtonItem166, Me.BarButtonItem167, _
            Me.BarButtonItem168, Me.BarSubItem28, Me.BarButtonItem169, Me.BarButtonItem170, Me.BarButtonItem171, Me.BarSubItem29, Me.BarButtonItem172, Me.BarButtonItem173, _
            Me.BarButtonItem174, Me.BarButtonItem175, Me.BarButtonItem176, Me.BarButtonItem177, Me.BarButtonItem178, Me.BarSubItem30, Me.BarButtonItem179, Me.BarButtonItem180, _
            Me.BarButtonItem181, Me.BarButtonItem182, Me.BarButtonItem183, Me.BarButtonItem184, Me.BarButtonItem185, Me.BarButtonItem186, Me.BarSubItem31, Me.BarButtonItem187, _
            Me.ribPaulistanas01, Me.BarButtonItem189, Me.BarButtonItem190, Me.BarButtonItem191, Me.BarSubItem32, Me.BarButtonItem192, Me.BarButtonItem193, Me.BarButtonItem194, _
            Me.BarButtonItem195, Me.BarButtonItem196, Me.BarSubItem33, Me.BarButtonItem197, Me.BarButtonItem198, Me.BarButtonItem199, Me.BarButtonItem200, Me.BarButtonItem201, _
            Me.BarButtonItem202, Me.BarButtonItem203, Me.BarButtonItem204, Me.BarButtonItem205, Me.BarButtonItem206, Me.BarSubItem34, Me.BarButtonItem207, Me.BarButtonItem208, _
            Me.BarButtonItem209, Me.BarButtonItem210, Me.BarButtonItem211, Me.BarButtonItem212, Me.BarButtonItem213, Me.BarButtonItem214, Me.BarButtonItem215, Me.BarSubItem35, _
            Me.BarButtonItem216, Me.BarButtonItem217, Me.BarButtonItem218, Me.BarButtonItem219, Me.BarButtonItem220, Me.BarButtonItem221, Me.BarButtonItem222, Me.BarButtonItem223, _
            Me.BarSubItem36, Me.BarButtonItem224, Me.BarButtonItem225, Me.BarButtonItem226, Me.BarButtonItem227, Me.BarSubItem37, Me.BarButtonItem228, Me.BarButtonItem229, _
            Me.BarButtonItem230, Me.BarButtonItem231, Me.BarButtonItem232, Me.BarButtonItem233, Me.BarButtonItem234, Me.BarSubItem38, Me.BarButtonItem235, Me.BarButtonItem236, _
            Me.BarButtonItem237, Me.BarButtonItem238, Me.BarSubItem39, Me.BarButtonItem239, Me.BarButtonItem240, Me.BarButtonItem241, Me.BarButtonItem242, Me.BarButtonItem243, _
            Me.BarButtonItem244, Me.BarButtonItem245, Me.BarButtonItem246, Me.BarSubItem40, Me.BarButtonItem247, Me.BarButtonItem248, Me.BarButtonItem249, Me.BarButtonItem250, _
            Me.BarButtonItem251, Me.BarButtonItem252, Me.BarButtonItem188, Me.BarButtonItem253, Me.BarButtonItem254, Me.BarButtonItem255, Me.BarButtonItem256, Me.BarButtonItem257, _
            Me.BarButtonItem258, Me.BarButtonItem259, Me.BarSubItem41, Me.BarButtonItem265, Me.BarButtonItem266, Me.BarButtonItem267, Me.BarButtonItem260, Me.BarButtonItem261, _
            Me.BarButtonItem262, Me.BarButtonItem263, Me.BarSubItem42, Me.BarButtonItem264, Me.BarButtonItem268, Me.BarButtonItem269, Me.BarButtonItem270, Me.ribAtributos, _
            Me.ribatrib01, Me.ribatrib02, Me.ribatrib03, Me.ribatrib04, Me.ribatrib05, Me.ribatrib06, Me.ribatrib07, Me.ribatrib08, _
            Me.BarButtonItem271, Me.BarButtonItem272, Me.ribP01, Me.ribP02, Me.ribP03, Me.ribP04, Me.ribP05, Me.ribP06, _
            Me.ribP07, Me.ribP08, Me.ribP09, Me.ribP10, Me.ribP11, Me.ribP12, Me.ribImagemPadrao, Me.BarButtonItem273, _
            Me.BarButtonItem274, Me.BarButtonItem275, Me.BarSubItem43, Me.BarButtonItem276, Me.BarButtonItem277, Me.BarButtonItem278, Me.BarButtonItem279, Me.BarSubItem44, _
            Me.ribNapp, Me.BarSubItem45, Me.BarButtonItem281, Me.BarButtonItem282, Me.BarButtonItem285, Me.BarButtonItem286, Me.BarButtonItem287, Me.BarButtonItem288, _
            Me.BarButtonItem289, Me.ribVELMEREX, Me.BarSubItem46, Me.BarButtonItem283, Me.BarButtonItem284, Me.ribP13, Me.ribP14, Me.ribP15, _
            Me.BarButtonItem280, Me.BarButtonItem290, Me.ribNappCadastrar, Me.BarButtonItem291, Me.BarButtonItem292, Me.BarButtonItem293, Me.BarSubItem47, Me.BarButtonItem294, _
            Me.BarButtonItem295, Me.cmdContaCanal, Me.BarButtonItem296, Me.BarButtonItem298, Me.BarButtonItem297, Me.BarSubItem48, Me.BarButtonItem299, Me.BarButtonItem300, _
            Me.BarSubItem49, Me.BarButtonItem301, Me.BarButtonItem302, Me.BarButtonItem303, Me.BarButtonItem304, Me.BarButtonItem305, Me.BarSubItem50, Me.BarButtonItem306, _
            Me.BarButtonItem307, Me.BarButtonItem308, Me.cmdInstanciasWA, Me.BarButtonItem309, Me.BarButtonItem310, Me.BarButtonItem311, Me.BarButtonItem312, Me.BarButtonItem313, _
            Me.BarSubItem51, Me.BarButtonItem314, Me.BarButtonItem315, Me.BarButtonItem316, Me.cmdTrocarSenha, Me.BarSubItem52, Me.BarButtonItem317, Me.BarButtonItem318, _
            Me.BarButtonItem319, Me.BarButtonItem320, Me.BarButtonItem321, Me.BarButtonItem322, Me.ribPlanilhaVersao})
        Me.ribGeral.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage6, Me.RibbonPage7, Me.RibbonPage8, _
            Me.RibbonPage9, Me.RibbonPage10, Me.RibbonPage11, Me.ribPersonalizado})
        Me.ribGeral.Location = New System.Drawing.Point(0, 0)
        Me.ribGeral.Name = "ribGeral"
        Me.ribGeral.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.ribGeral.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        Me.ribGeral.Size = New System.Drawing.Size(1200, 150)
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup12})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Sistema"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage3.Name = "RibbonPage3"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage4.Name = "RibbonPage4"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5})
        Me.RibbonPage5.Name = "RibbonPage5"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage6.Name = "RibbonPage6"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage7.Name = "RibbonPage7"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage8.Name = "RibbonPage8"
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9})
        Me.RibbonPage9.Name = "RibbonPage9"
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10})
        Me.RibbonPage10.Name = "RibbonPage10"
        '
        'RibbonPage11
        '
        Me.RibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11})
        Me.RibbonPage11.Name = "RibbonPage11"
        '
        'ribPersonalizado
        '
        Me.ribPersonalizado.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup42})
        Me.ribPersonalizado.Name = "ribPersonalizado"
        Me.ribPersonalizado.Text = "Personalizado"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdLogout)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdTrocarSenha)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Usuário"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Sair"
        '
        'cmdLogout
        '
        Me.cmdLogout.Caption = "Trocar Usuário"
        Me.cmdLogout.Name = "cmdLogout"
        '
        'cmdTrocarSenha
        '
        Me.cmdTrocarSenha.Caption = "Alterar Senha"
        Me.cmdTrocarSenha.Name = "cmdTrocarSenha"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Sair"
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem98
        '
        Me.BarButtonItem98.Caption = "Sair"
        Me.BarButtonItem98.Name = "BarButtonItem98"
        '
        'ribAtributos
        '
        Me.ribAtributos.Caption = "Atributos"
        Me.ribAtributos.Name = "ribAtributos"
        Me.ribAtributos.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib01), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib02), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib03), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib04), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib05), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib06), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib07), New DevExpress.XtraBars.LinkPersistInfo(Me.ribatrib08)})
        '
        'DsLocal, DsLogin, DsCadastros, DsMPAuto
        '
        Me.DsLocal.DataSetName = "dsLocal"
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsMPAuto.DataSetName = "dsMPAuto"
        '
        'controleBindingSource
        '
        Me.controleBindingSource.DataMember = "controle"
        Me.controleBindingSource.DataSource = Me.DsLogin
        '
        'ParametrosBindingSource
        '
        Me.ParametrosBindingSource.DataMember = "parametros"
        Me.ParametrosBindingSource.DataSource = Me.DsCadastros
        '
        'MpgraficoinicialBindingSource
        '
        Me.MpgraficoinicialBindingSource.DataMember = "mp_grafico_inicial"
        Me.MpgraficoinicialBindingSource.DataSource = Me.DsMPAuto
        '
        'MpgraficotarefasBindingSource
        '
        Me.MpgraficotarefasBindingSource.DataMember = "mp_grafico_tarefas"
        Me.MpgraficotarefasBindingSource.DataSource = Me.DsMPAuto
        '
        'TileGroup24
        '
        Me.TileGroup24.Items.Add(Me.TileItem51)
        Me.TileGroup24.Items.Add(Me.TileItem23)
        Me.TileGroup24.Items.Add(Me.TileItem98)
        Me.TileGroup24.Name = "TileGroup24"
        '
        'fraRodape
        '
        Me.fraRodape.Controls.Add(Me.lblNomeRede)
        Me.fraRodape.Controls.Add(Me.lblAtualizacaoEstoqueMP)
        Me.fraRodape.Controls.Add(Me.PanelControl1)
        Me.fraRodape.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraRodape.Location = New System.Drawing.Point(0, 760)
        Me.fraRodape.Name = "fraRodape"
        Me.fraRodape.Size = New System.Drawing.Size(1200, 40)
        Me.fraRodape.TabIndex = 2
        '
        'lblNomeRede
        '
        Me.lblNomeRede.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeRede.Appearance.Options.UseFont = True
        Me.lblNomeRede.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNomeRede.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParametrosBindingSource, "nomerede", True))
        Me.lblNomeRede.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNomeRede.Location = New System.Drawing.Point(202, 2)
        Me.lblNomeRede.Name = "lblNomeRede"
        Me.lblNomeRede.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblNomeRede.Size = New System.Drawing.Size(696, 36)
        Me.lblNomeRede.TabIndex = 1
        '
        'lblAtualizacaoEstoqueMP
        '
        Me.lblAtualizacaoEstoqueMP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAtualizacaoEstoqueMP.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAtualizacaoEstoqueMP.Location = New System.Drawing.Point(898, 2)
        Me.lblAtualizacaoEstoqueMP.Name = "lblAtualizacaoEstoqueMP"
        Me.lblAtualizacaoEstoqueMP.Size = New System.Drawing.Size(300, 36)
        Me.lblAtualizacaoEstoqueMP.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblVersao)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(200, 36)
        Me.PanelControl1.TabIndex = 0
        '
        'lblVersao
        '
        Me.lblVersao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVersao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersao.Location = New System.Drawing.Point(38, 2)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.Size = New System.Drawing.Size(160, 32)
        Me.lblVersao.TabIndex = 1
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureEdit1.Location = New System.Drawing.Point(2, 2)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(36, 32)
        Me.PictureEdit1.TabIndex = 0
        '
        'fraProcessosMarketplace
        '
        Me.fraProcessosMarketplace.Controls.Add(Me.ChartControl2)
        Me.fraProcessosMarketplace.Controls.Add(Me.ChartControl1)
        Me.fraProcessosMarketplace.Controls.Add(Me.PanelControl3)
        Me.fraProcessosMarketplace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraProcessosMarketplace.Location = New System.Drawing.Point(0, 150)
        Me.fraProcessosMarketplace.Name = "fraProcessosMarketplace"
        Me.fraProcessosMarketplace.Size = New System.Drawing.Size(1200, 610)
        Me.fraProcessosMarketplace.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdPedidosFull)
        Me.PanelControl3.Controls.Add(Me.cmdPedidosInternos)
        Me.PanelControl3.Controls.Add(Me.cmdRefreshMP)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1196, 40)
        Me.PanelControl3.TabIndex = 0
        '
        'cmdRefreshMP
        '
        Me.cmdRefreshMP.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRefreshMP.Name = "cmdRefreshMP"
        Me.cmdRefreshMP.Size = New System.Drawing.Size(120, 36)
        Me.cmdRefreshMP.TabIndex = 0
        Me.cmdRefreshMP.Text = "Atualizar"
        '
        'cmdPedidosInternos
        '
        Me.cmdPedidosInternos.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPedidosInternos.Name = "cmdPedidosInternos"
        Me.cmdPedidosInternos.Size = New System.Drawing.Size(120, 36)
        Me.cmdPedidosInternos.TabIndex = 1
        Me.cmdPedidosInternos.Text = "Pedidos Internos"
        '
        'cmdPedidosFull
        '
        Me.cmdPedidosFull.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdPedidosFull.Name = "cmdPedidosFull"
        Me.cmdPedidosFull.Size = New System.Drawing.Size(120, 36)
        Me.cmdPedidosFull.TabIndex = 2
        Me.cmdPedidosFull.Text = "Pedidos Full"
        '
        'ChartControl1
        '
        Me.ChartControl1.DataSource = Me.MpgraficotarefasBindingSource
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentDataMember = "descricao"
        Series1.DataSource = Me.MpgraficotarefasBindingSource
        Series1.Name = "Pedidos"
        Series1.ValueDataMembersSerializable = "qtd"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl1.Size = New System.Drawing.Size(598, 566)
        Me.ChartControl1.TabIndex = 1
        '
        'ChartControl2
        '
        Me.ChartControl2.DataSource = Me.MpgraficoinicialBindingSource
        Me.ChartControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ChartControl2.Name = "ChartControl2"
        Series2.ArgumentDataMember = "descricao"
        Series2.DataSource = Me.MpgraficoinicialBindingSource
        Series2.Name = "Canais"
        Series2.ValueDataMembersSerializable = "qtdtotal"
        Me.ChartControl2.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.ChartControl2.Size = New System.Drawing.Size(598, 566)
        Me.ChartControl2.TabIndex = 2
        '
        'timerEstoqueMP
        '
        Me.timerEstoqueMP.Interval = 60000
        '
        'frmInicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.fraProcessosMarketplace)
        Me.Controls.Add(Me.fraRodape)
        Me.Controls.Add(Me.ribGeral)
        Me.Name = "frmInicial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LordaNor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribGeral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.controleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpgraficoinicialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpgraficotarefasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRodape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraProcessosMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRodape.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.fraProcessosMarketplace.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
