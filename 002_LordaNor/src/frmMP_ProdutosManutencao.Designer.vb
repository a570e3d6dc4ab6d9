Partial Class frmMP_ProdutosManutencao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_ProdutosManutencao))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navCancelar = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraCodigo = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.MpmodelocorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcormp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ModelocorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto1 = New LordaNor.dsProduto()
        Me.colpreco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colprecoesp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdRetirarCor = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TamanhoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraIncluiExcluiTamanho = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtDescricaoCompleta = New System.Windows.Forms.RichTextBox()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.RichEditControl1 = New DevExpress.XtraRichEdit.RichEditControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdTransferirTexto = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCategoria3 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCategoria2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCategoria1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.fraAtrib08 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit8 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib08BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib07 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit7 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib07BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib06 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit6 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib06BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib05 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib05BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib04 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib04BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib03 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib03BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib02 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib02BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraAtrib01 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Mpatrib01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtGarantia = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCEST = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.spGarantia = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.spPeso = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.spAltura = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spLargura = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.spComprimento = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtModelo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraAnuncio = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMarca = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtGenero = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCategoria = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCodigo.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpmodelocorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelocorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraIncluiExcluiTamanho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraIncluiExcluiTamanho.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.txtCategoria3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.txtCategoria2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.txtCategoria1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.fraAtrib08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib08.SuspendLayout()
        CType(Me.LookUpEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib08BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib07.SuspendLayout()
        CType(Me.LookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib07BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib06.SuspendLayout()
        CType(Me.LookUpEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib06BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib05.SuspendLayout()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib05BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib04.SuspendLayout()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib04BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib03.SuspendLayout()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib03BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib02.SuspendLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib02BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAtrib01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtrib01.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpatrib01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtGarantia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtCEST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.spGarantia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.spPeso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.spAltura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spLargura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.spComprimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraAnuncio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAnuncio.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSalvar, Me.navCancelar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 101
        Me.NavBarControl1.Size = New System.Drawing.Size(101, 761)
        Me.NavBarControl1.TabIndex = 20
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navCancelar)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navCancelar
        '
        Me.navCancelar.Appearance.Options.UseTextOptions = True
        Me.navCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navCancelar.Caption = "Cancelar"
        Me.navCancelar.ImageOptions.SvgImage = CType(resources.GetObject("navCancelar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navCancelar.Name = "navCancelar"
        '
        'fraCodigo
        '
        Me.fraCodigo.Controls.Add(Me.XtraTabControl1)
        Me.fraCodigo.Controls.Add(Me.PanelControl2)
        Me.fraCodigo.Controls.Add(Me.PanelControl1)
        Me.fraCodigo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCodigo.Location = New System.Drawing.Point(101, 0)
        Me.fraCodigo.Name = "fraCodigo"
        Me.fraCodigo.Size = New System.Drawing.Size(983, 761)
        Me.fraCodigo.TabIndex = 21
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 325)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(979, 434)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(977, 394)
        Me.XtraTabPage1.Text = "Cores/Tamanhos"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl4.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl4.Controls.Add(Me.GridControl3)
        Me.GroupControl4.Controls.Add(Me.PanelControl7)
        Me.GroupControl4.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(254, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(605, 394)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "Cores Marketplace"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.MpmodelocorBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 33)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemLookUpEdit1})
        Me.GridControl3.Size = New System.Drawing.Size(601, 317)
        Me.GridControl3.TabIndex = 42
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'MpmodelocorBindingSource
        '
        Me.MpmodelocorBindingSource.DataMember = "mp_modelo_cor"
        Me.MpmodelocorBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView3
        '
        Me.GridView3.ColumnPanelRowHeight = 30
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcormp, Me.GridColumn5, Me.colpreco, Me.colprecoesp, Me.GridColumn1, Me.GridColumn3})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView3.OptionsView.RowAutoHeight = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colcormp
        '
        Me.colcormp.AppearanceCell.Options.UseTextOptions = True
        Me.colcormp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.AppearanceHeader.Options.UseTextOptions = True
        Me.colcormp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.Caption = "Cor Marketplace"
        Me.colcormp.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colcormp.FieldName = "cormp"
        Me.colcormp.Name = "colcormp"
        Me.colcormp.Visible = True
        Me.colcormp.VisibleIndex = 0
        Me.colcormp.Width = 130
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.MaxLength = 30
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Cor LordaNor"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn5.FieldName = "cod_modelocor"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 200
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cor_aux", "Cor LordaNor", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ModelocorBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "cor_aux"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'ModelocorBindingSource
        '
        Me.ModelocorBindingSource.DataMember = "modelo_cor"
        Me.ModelocorBindingSource.DataSource = Me.DsProduto1
        '
        'DsProduto1
        '
        Me.DsProduto1.DataSetName = "dsProduto"
        Me.DsProduto1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colpreco
        '
        Me.colpreco.AppearanceCell.Options.UseTextOptions = True
        Me.colpreco.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpreco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpreco.AppearanceHeader.Options.UseTextOptions = True
        Me.colpreco.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpreco.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpreco.Caption = "Preço"
        Me.colpreco.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colpreco.DisplayFormat.FormatString = "n2"
        Me.colpreco.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colpreco.FieldName = "preco"
        Me.colpreco.Name = "colpreco"
        Me.colpreco.Visible = True
        Me.colpreco.VisibleIndex = 2
        Me.colpreco.Width = 65
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.MaxLength = 7
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colprecoesp
        '
        Me.colprecoesp.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoesp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoesp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoesp.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoesp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoesp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoesp.Caption = "Preço Especial"
        Me.colprecoesp.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprecoesp.DisplayFormat.FormatString = "n2"
        Me.colprecoesp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoesp.FieldName = "precoesp"
        Me.colprecoesp.Name = "colprecoesp"
        Me.colprecoesp.Visible = True
        Me.colprecoesp.VisibleIndex = 3
        Me.colprecoesp.Width = 86
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Fotos"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 55
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Padrão"
        Me.GridColumn3.FieldName = "padrao"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 49
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.cmdRetirarCor)
        Me.PanelControl7.Controls.Add(Me.SimpleButton2)
        Me.PanelControl7.Controls.Add(Me.SimpleButton1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(2, 350)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(601, 42)
        Me.PanelControl7.TabIndex = 43
        '
        'cmdRetirarCor
        '
        Me.cmdRetirarCor.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdRetirarCor.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRetirarCor.ImageOptions.SvgImage = CType(resources.GetObject("cmdRetirarCor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRetirarCor.Location = New System.Drawing.Point(2, 2)
        Me.cmdRetirarCor.Name = "cmdRetirarCor"
        Me.cmdRetirarCor.Size = New System.Drawing.Size(85, 38)
        Me.cmdRetirarCor.TabIndex = 34
        Me.cmdRetirarCor.Text = "Retirar"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.SimpleButton2.Location = New System.Drawing.Point(489, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(55, 38)
        Me.SimpleButton2.TabIndex = 33
        Me.SimpleButton2.Text = "Preço Único"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.SimpleButton1.Location = New System.Drawing.Point(544, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(55, 38)
        Me.SimpleButton1.TabIndex = 32
        Me.SimpleButton1.Text = "Especial Único"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl5.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl5.Controls.Add(Me.GridControl1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl5.Location = New System.Drawing.Point(859, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(118, 394)
        Me.GroupControl5.TabIndex = 19
        Me.GroupControl5.Text = "Tamanhos"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.TamanhoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 33)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(114, 359)
        Me.GridControl1.TabIndex = 30
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'TamanhoBindingSource
        '
        Me.TamanhoBindingSource.DataMember = "tamanho"
        Me.TamanhoBindingSource.DataSource = Me.DsProduto1
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao.Caption = "Disponíveis"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl3.Controls.Add(Me.GridControl2)
        Me.GroupControl3.Controls.Add(Me.fraIncluiExcluiTamanho)
        Me.GroupControl3.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(254, 394)
        Me.GroupControl3.TabIndex = 17
        Me.GroupControl3.Text = "Cores Disponíveis"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ModelocorBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        GridLevelNode2.RelationName = "Level2"
        GridLevelNode3.RelationName = "Level3"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1, GridLevelNode2, GridLevelNode3})
        Me.GridControl2.Location = New System.Drawing.Point(2, 33)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(250, 317)
        Me.GridControl2.TabIndex = 41
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 30
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn4})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Cor LordaNor"
        Me.GridColumn2.FieldName = "cor_aux"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 156
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Preço"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "precovenda"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 78
        '
        'fraIncluiExcluiTamanho
        '
        Me.fraIncluiExcluiTamanho.Controls.Add(Me.SimpleButton4)
        Me.fraIncluiExcluiTamanho.Controls.Add(Me.SimpleButton6)
        Me.fraIncluiExcluiTamanho.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraIncluiExcluiTamanho.Location = New System.Drawing.Point(2, 350)
        Me.fraIncluiExcluiTamanho.Name = "fraIncluiExcluiTamanho"
        Me.fraIncluiExcluiTamanho.Size = New System.Drawing.Size(250, 42)
        Me.fraIncluiExcluiTamanho.TabIndex = 42
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.SimpleButton4.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(73, 38)
        Me.SimpleButton4.TabIndex = 33
        Me.SimpleButton4.Text = "Usar Todas"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(168, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(80, 38)
        Me.SimpleButton6.TabIndex = 32
        Me.SimpleButton6.Text = "Enviar"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtDescricaoCompleta)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(977, 394)
        Me.XtraTabPage2.Text = "Descrição Completa"
        '
        'txtDescricaoCompleta
        '
        Me.txtDescricaoCompleta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricaoCompleta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricaoCompleta.Location = New System.Drawing.Point(0, 0)
        Me.txtDescricaoCompleta.Name = "txtDescricaoCompleta"
        Me.txtDescricaoCompleta.Size = New System.Drawing.Size(977, 394)
        Me.txtDescricaoCompleta.TabIndex = 0
        Me.txtDescricaoCompleta.Text = ""
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.RichEditControl1)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(977, 394)
        Me.XtraTabPage3.Text = "HTML"
        '
        'RichEditControl1
        '
        Me.RichEditControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichEditControl1.Location = New System.Drawing.Point(0, 0)
        Me.RichEditControl1.Name = "RichEditControl1"
        Me.RichEditControl1.Size = New System.Drawing.Size(977, 335)
        Me.RichEditControl1.TabIndex = 1
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.LabelControl3)
        Me.PanelControl8.Controls.Add(Me.cmdTransferirTexto)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl8.Location = New System.Drawing.Point(0, 335)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(977, 59)
        Me.PanelControl8.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(113, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(154, 48)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Transfere HTML em formato Texto para Descrição Completa"
        '
        'cmdTransferirTexto
        '
        Me.cmdTransferirTexto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTransferirTexto.Appearance.Options.UseFont = True
        Me.cmdTransferirTexto.Appearance.Options.UseTextOptions = True
        Me.cmdTransferirTexto.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTransferirTexto.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdTransferirTexto.ImageOptions.SvgImage = CType(resources.GetObject("cmdTransferirTexto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTransferirTexto.Location = New System.Drawing.Point(2, 2)
        Me.cmdTransferirTexto.Name = "cmdTransferirTexto"
        Me.cmdTransferirTexto.Size = New System.Drawing.Size(105, 55)
        Me.cmdTransferirTexto.TabIndex = 3
        Me.cmdTransferirTexto.Text = "Trasferir Texto"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl6)
        Me.PanelControl2.Controls.Add(Me.PanelControl5)
        Me.PanelControl2.Controls.Add(Me.PanelControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 66)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(979, 259)
        Me.PanelControl2.TabIndex = 0
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl21)
        Me.PanelControl6.Controls.Add(Me.GroupControl22)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 207)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(975, 50)
        Me.PanelControl6.TabIndex = 4
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl16.Controls.Add(Me.txtCategoria3)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(635, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(338, 46)
        Me.GroupControl16.TabIndex = 2
        Me.GroupControl16.Text = "Categoria 3"
        '
        'txtCategoria3
        '
        Me.txtCategoria3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria3.EditValue = ""
        Me.txtCategoria3.EnterMoveNextControl = True
        Me.txtCategoria3.Location = New System.Drawing.Point(2, 22)
        Me.txtCategoria3.Name = "txtCategoria3"
        Me.txtCategoria3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCategoria3.Properties.Appearance.Options.UseFont = True
        Me.txtCategoria3.Properties.Appearance.Options.UseForeColor = True
        Me.txtCategoria3.Properties.MaxLength = 110
        Me.txtCategoria3.Size = New System.Drawing.Size(334, 22)
        Me.txtCategoria3.TabIndex = 2
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl21.Controls.Add(Me.txtCategoria2)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(332, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(303, 46)
        Me.GroupControl21.TabIndex = 1
        Me.GroupControl21.Text = "Categoria 2"
        '
        'txtCategoria2
        '
        Me.txtCategoria2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria2.EditValue = ""
        Me.txtCategoria2.EnterMoveNextControl = True
        Me.txtCategoria2.Location = New System.Drawing.Point(2, 22)
        Me.txtCategoria2.Name = "txtCategoria2"
        Me.txtCategoria2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCategoria2.Properties.Appearance.Options.UseFont = True
        Me.txtCategoria2.Properties.Appearance.Options.UseForeColor = True
        Me.txtCategoria2.Properties.MaxLength = 110
        Me.txtCategoria2.Size = New System.Drawing.Size(299, 22)
        Me.txtCategoria2.TabIndex = 3
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl22.Controls.Add(Me.txtCategoria1)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(330, 46)
        Me.GroupControl22.TabIndex = 0
        Me.GroupControl22.Text = "Categoria 1"
        '
        'txtCategoria1
        '
        Me.txtCategoria1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria1.EditValue = ""
        Me.txtCategoria1.EnterMoveNextControl = True
        Me.txtCategoria1.Location = New System.Drawing.Point(2, 22)
        Me.txtCategoria1.Name = "txtCategoria1"
        Me.txtCategoria1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCategoria1.Properties.Appearance.Options.UseFont = True
        Me.txtCategoria1.Properties.Appearance.Options.UseForeColor = True
        Me.txtCategoria1.Properties.MaxLength = 110
        Me.txtCategoria1.Size = New System.Drawing.Size(326, 22)
        Me.txtCategoria1.TabIndex = 3
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.fraAtrib08)
        Me.PanelControl5.Controls.Add(Me.fraAtrib07)
        Me.PanelControl5.Controls.Add(Me.fraAtrib06)
        Me.PanelControl5.Controls.Add(Me.fraAtrib05)
        Me.PanelControl5.Controls.Add(Me.fraAtrib04)
        Me.PanelControl5.Controls.Add(Me.fraAtrib03)
        Me.PanelControl5.Controls.Add(Me.fraAtrib02)
        Me.PanelControl5.Controls.Add(Me.fraAtrib01)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 157)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(975, 50)
        Me.PanelControl5.TabIndex = 2
        '
        'fraAtrib08
        '
        Me.fraAtrib08.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib08.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib08.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib08.Controls.Add(Me.LookUpEdit8)
        Me.fraAtrib08.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib08.Location = New System.Drawing.Point(854, 2)
        Me.fraAtrib08.Name = "fraAtrib08"
        Me.fraAtrib08.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib08.TabIndex = 7
        Me.fraAtrib08.Text = "atrib08"
        '
        'LookUpEdit8
        '
        Me.LookUpEdit8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit8.EnterMoveNextControl = True
        Me.LookUpEdit8.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit8.Name = "LookUpEdit8"
        Me.LookUpEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit8.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit8.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit8.Properties.DataSource = Me.Mpatrib08BindingSource
        Me.LookUpEdit8.Properties.DisplayMember = "descricao"
        Me.LookUpEdit8.Properties.ValueMember = "codigo"
        Me.LookUpEdit8.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit8.TabIndex = 1
        '
        'Mpatrib08BindingSource
        '
        Me.Mpatrib08BindingSource.DataMember = "mp_atrib08"
        Me.Mpatrib08BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib07
        '
        Me.fraAtrib07.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib07.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib07.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib07.Controls.Add(Me.LookUpEdit7)
        Me.fraAtrib07.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib07.Location = New System.Drawing.Point(733, 2)
        Me.fraAtrib07.Name = "fraAtrib07"
        Me.fraAtrib07.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib07.TabIndex = 6
        Me.fraAtrib07.Text = "atrib07"
        '
        'LookUpEdit7
        '
        Me.LookUpEdit7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit7.EnterMoveNextControl = True
        Me.LookUpEdit7.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit7.Name = "LookUpEdit7"
        Me.LookUpEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit7.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit7.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit7.Properties.DataSource = Me.Mpatrib07BindingSource
        Me.LookUpEdit7.Properties.DisplayMember = "descricao"
        Me.LookUpEdit7.Properties.ValueMember = "codigo"
        Me.LookUpEdit7.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit7.TabIndex = 1
        '
        'Mpatrib07BindingSource
        '
        Me.Mpatrib07BindingSource.DataMember = "mp_atrib07"
        Me.Mpatrib07BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib06
        '
        Me.fraAtrib06.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib06.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib06.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib06.Controls.Add(Me.LookUpEdit6)
        Me.fraAtrib06.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib06.Location = New System.Drawing.Point(612, 2)
        Me.fraAtrib06.Name = "fraAtrib06"
        Me.fraAtrib06.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib06.TabIndex = 5
        Me.fraAtrib06.Text = "atrib06"
        '
        'LookUpEdit6
        '
        Me.LookUpEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit6.EnterMoveNextControl = True
        Me.LookUpEdit6.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit6.Name = "LookUpEdit6"
        Me.LookUpEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit6.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit6.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit6.Properties.DataSource = Me.Mpatrib06BindingSource
        Me.LookUpEdit6.Properties.DisplayMember = "descricao"
        Me.LookUpEdit6.Properties.ValueMember = "codigo"
        Me.LookUpEdit6.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit6.TabIndex = 1
        '
        'Mpatrib06BindingSource
        '
        Me.Mpatrib06BindingSource.DataMember = "mp_atrib06"
        Me.Mpatrib06BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib05
        '
        Me.fraAtrib05.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib05.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib05.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib05.Controls.Add(Me.LookUpEdit5)
        Me.fraAtrib05.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib05.Location = New System.Drawing.Point(491, 2)
        Me.fraAtrib05.Name = "fraAtrib05"
        Me.fraAtrib05.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib05.TabIndex = 4
        Me.fraAtrib05.Text = "atrib05"
        '
        'LookUpEdit5
        '
        Me.LookUpEdit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit5.EnterMoveNextControl = True
        Me.LookUpEdit5.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit5.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit5.Properties.DataSource = Me.Mpatrib05BindingSource
        Me.LookUpEdit5.Properties.DisplayMember = "descricao"
        Me.LookUpEdit5.Properties.ValueMember = "codigo"
        Me.LookUpEdit5.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit5.TabIndex = 1
        '
        'Mpatrib05BindingSource
        '
        Me.Mpatrib05BindingSource.DataMember = "mp_atrib05"
        Me.Mpatrib05BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib04
        '
        Me.fraAtrib04.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib04.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib04.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib04.Controls.Add(Me.LookUpEdit4)
        Me.fraAtrib04.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib04.Location = New System.Drawing.Point(370, 2)
        Me.fraAtrib04.Name = "fraAtrib04"
        Me.fraAtrib04.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib04.TabIndex = 3
        Me.fraAtrib04.Text = "atrib04"
        '
        'LookUpEdit4
        '
        Me.LookUpEdit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit4.EnterMoveNextControl = True
        Me.LookUpEdit4.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit4.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit4.Properties.DataSource = Me.Mpatrib04BindingSource
        Me.LookUpEdit4.Properties.DisplayMember = "descricao"
        Me.LookUpEdit4.Properties.ValueMember = "codigo"
        Me.LookUpEdit4.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit4.TabIndex = 1
        '
        'Mpatrib04BindingSource
        '
        Me.Mpatrib04BindingSource.DataMember = "mp_atrib04"
        Me.Mpatrib04BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib03
        '
        Me.fraAtrib03.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib03.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib03.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib03.Controls.Add(Me.LookUpEdit3)
        Me.fraAtrib03.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib03.Location = New System.Drawing.Point(249, 2)
        Me.fraAtrib03.Name = "fraAtrib03"
        Me.fraAtrib03.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib03.TabIndex = 2
        Me.fraAtrib03.Text = "atrib03"
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit3.EnterMoveNextControl = True
        Me.LookUpEdit3.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit3.Properties.DataSource = Me.Mpatrib03BindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descricao"
        Me.LookUpEdit3.Properties.ValueMember = "codigo"
        Me.LookUpEdit3.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit3.TabIndex = 1
        '
        'Mpatrib03BindingSource
        '
        Me.Mpatrib03BindingSource.DataMember = "mp_atrib03"
        Me.Mpatrib03BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib02
        '
        Me.fraAtrib02.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib02.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib02.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib02.Controls.Add(Me.LookUpEdit2)
        Me.fraAtrib02.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib02.Location = New System.Drawing.Point(128, 2)
        Me.fraAtrib02.Name = "fraAtrib02"
        Me.fraAtrib02.Size = New System.Drawing.Size(121, 46)
        Me.fraAtrib02.TabIndex = 1
        Me.fraAtrib02.Text = "atrib02"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.Mpatrib02BindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Size = New System.Drawing.Size(117, 22)
        Me.LookUpEdit2.TabIndex = 1
        '
        'Mpatrib02BindingSource
        '
        Me.Mpatrib02BindingSource.DataMember = "mp_atrib02"
        Me.Mpatrib02BindingSource.DataSource = Me.DsMarketplace
        '
        'fraAtrib01
        '
        Me.fraAtrib01.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtrib01.AppearanceCaption.Options.UseFont = True
        Me.fraAtrib01.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAtrib01.Controls.Add(Me.LookUpEdit1)
        Me.fraAtrib01.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtrib01.Location = New System.Drawing.Point(2, 2)
        Me.fraAtrib01.Name = "fraAtrib01"
        Me.fraAtrib01.Size = New System.Drawing.Size(126, 46)
        Me.fraAtrib01.TabIndex = 0
        Me.fraAtrib01.Text = "atrib01"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Atributo", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.Mpatrib01BindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(122, 22)
        Me.LookUpEdit1.TabIndex = 0
        '
        'Mpatrib01BindingSource
        '
        Me.Mpatrib01BindingSource.DataMember = "mp_atrib01"
        Me.Mpatrib01BindingSource.DataSource = Me.DsMarketplace
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl14)
        Me.PanelControl4.Controls.Add(Me.GroupControl7)
        Me.PanelControl4.Controls.Add(Me.GroupControl13)
        Me.PanelControl4.Controls.Add(Me.GroupControl12)
        Me.PanelControl4.Controls.Add(Me.GroupControl9)
        Me.PanelControl4.Controls.Add(Me.GroupControl10)
        Me.PanelControl4.Controls.Add(Me.GroupControl11)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 104)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(975, 53)
        Me.PanelControl4.TabIndex = 1
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl14.Controls.Add(Me.txtGarantia)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl14.Location = New System.Drawing.Point(612, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(242, 49)
        Me.GroupControl14.TabIndex = 5
        Me.GroupControl14.Text = "Descrição Garantia"
        '
        'txtGarantia
        '
        Me.txtGarantia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGarantia.EditValue = ""
        Me.txtGarantia.EnterMoveNextControl = True
        Me.txtGarantia.Location = New System.Drawing.Point(2, 22)
        Me.txtGarantia.Name = "txtGarantia"
        Me.txtGarantia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGarantia.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGarantia.Properties.Appearance.Options.UseFont = True
        Me.txtGarantia.Properties.Appearance.Options.UseForeColor = True
        Me.txtGarantia.Properties.MaxLength = 100
        Me.txtGarantia.Size = New System.Drawing.Size(238, 26)
        Me.txtGarantia.TabIndex = 2
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl7.Controls.Add(Me.txtCEST)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl7.Location = New System.Drawing.Point(854, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(119, 49)
        Me.GroupControl7.TabIndex = 6
        Me.GroupControl7.Text = "CEST"
        '
        'txtCEST
        '
        Me.txtCEST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCEST.EditValue = ""
        Me.txtCEST.EnterMoveNextControl = True
        Me.txtCEST.Location = New System.Drawing.Point(2, 22)
        Me.txtCEST.Name = "txtCEST"
        Me.txtCEST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCEST.Properties.Appearance.Options.UseFont = True
        Me.txtCEST.Properties.Appearance.Options.UseForeColor = True
        Me.txtCEST.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCEST.Properties.MaskSettings.Set("MaskManagerSignature", "isOptimistic=False")
        Me.txtCEST.Properties.MaskSettings.Set("mask", "(\d{2}\.\d{3}\.\d{2})?")
        Me.txtCEST.Properties.MaxLength = 9
        Me.txtCEST.Size = New System.Drawing.Size(115, 26)
        Me.txtCEST.TabIndex = 3
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl13.Controls.Add(Me.spGarantia)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(491, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl13.TabIndex = 4
        Me.GroupControl13.Text = "Garantia (Meses)"
        '
        'spGarantia
        '
        Me.spGarantia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spGarantia.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spGarantia.EnterMoveNextControl = True
        Me.spGarantia.Location = New System.Drawing.Point(2, 22)
        Me.spGarantia.Name = "spGarantia"
        Me.spGarantia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spGarantia.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spGarantia.Properties.Appearance.Options.UseFont = True
        Me.spGarantia.Properties.Appearance.Options.UseForeColor = True
        Me.spGarantia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spGarantia.Properties.DisplayFormat.FormatString = "n0"
        Me.spGarantia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spGarantia.Properties.EditFormat.FormatString = "n0"
        Me.spGarantia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spGarantia.Properties.Mask.EditMask = "n0"
        Me.spGarantia.Properties.MaxLength = 2
        Me.spGarantia.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spGarantia.Size = New System.Drawing.Size(117, 26)
        Me.spGarantia.TabIndex = 6
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl12.Controls.Add(Me.spPeso)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(370, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl12.TabIndex = 3
        Me.GroupControl12.Text = "Peso (gramas)"
        '
        'spPeso
        '
        Me.spPeso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spPeso.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spPeso.EnterMoveNextControl = True
        Me.spPeso.Location = New System.Drawing.Point(2, 22)
        Me.spPeso.Name = "spPeso"
        Me.spPeso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spPeso.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spPeso.Properties.Appearance.Options.UseFont = True
        Me.spPeso.Properties.Appearance.Options.UseForeColor = True
        Me.spPeso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spPeso.Properties.DisplayFormat.FormatString = "n0"
        Me.spPeso.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeso.Properties.EditFormat.FormatString = "n0"
        Me.spPeso.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeso.Properties.Mask.EditMask = "n0"
        Me.spPeso.Properties.MaxLength = 5
        Me.spPeso.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.spPeso.Size = New System.Drawing.Size(117, 26)
        Me.spPeso.TabIndex = 6
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl9.Controls.Add(Me.spAltura)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(249, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Altura (cm)"
        '
        'spAltura
        '
        Me.spAltura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spAltura.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spAltura.EnterMoveNextControl = True
        Me.spAltura.Location = New System.Drawing.Point(2, 22)
        Me.spAltura.Name = "spAltura"
        Me.spAltura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spAltura.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spAltura.Properties.Appearance.Options.UseFont = True
        Me.spAltura.Properties.Appearance.Options.UseForeColor = True
        Me.spAltura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spAltura.Properties.DisplayFormat.FormatString = "n0"
        Me.spAltura.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAltura.Properties.EditFormat.FormatString = "n0"
        Me.spAltura.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAltura.Properties.Mask.EditMask = "n0"
        Me.spAltura.Properties.MaxLength = 3
        Me.spAltura.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spAltura.Size = New System.Drawing.Size(117, 26)
        Me.spAltura.TabIndex = 6
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl10.Controls.Add(Me.spLargura)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(128, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "Largura (cm)"
        '
        'spLargura
        '
        Me.spLargura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spLargura.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spLargura.EnterMoveNextControl = True
        Me.spLargura.Location = New System.Drawing.Point(2, 22)
        Me.spLargura.Name = "spLargura"
        Me.spLargura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spLargura.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spLargura.Properties.Appearance.Options.UseFont = True
        Me.spLargura.Properties.Appearance.Options.UseForeColor = True
        Me.spLargura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spLargura.Properties.DisplayFormat.FormatString = "n0"
        Me.spLargura.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spLargura.Properties.EditFormat.FormatString = "n0"
        Me.spLargura.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spLargura.Properties.Mask.EditMask = "n0"
        Me.spLargura.Properties.MaxLength = 3
        Me.spLargura.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spLargura.Size = New System.Drawing.Size(117, 26)
        Me.spLargura.TabIndex = 6
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl11.Controls.Add(Me.spComprimento)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(126, 49)
        Me.GroupControl11.TabIndex = 0
        Me.GroupControl11.Text = "Comprimento (cm)"
        '
        'spComprimento
        '
        Me.spComprimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spComprimento.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spComprimento.EnterMoveNextControl = True
        Me.spComprimento.Location = New System.Drawing.Point(2, 22)
        Me.spComprimento.Name = "spComprimento"
        Me.spComprimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spComprimento.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spComprimento.Properties.Appearance.Options.UseFont = True
        Me.spComprimento.Properties.Appearance.Options.UseForeColor = True
        Me.spComprimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spComprimento.Properties.DisplayFormat.FormatString = "n0"
        Me.spComprimento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spComprimento.Properties.EditFormat.FormatString = "n0"
        Me.spComprimento.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spComprimento.Properties.Mask.EditMask = "n0"
        Me.spComprimento.Properties.MaxLength = 3
        Me.spComprimento.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spComprimento.Size = New System.Drawing.Size(122, 26)
        Me.spComprimento.TabIndex = 5
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl6.Controls.Add(Me.txtModelo)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 55)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(975, 49)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Modelo"
        '
        'txtModelo
        '
        Me.txtModelo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtModelo.EditValue = ""
        Me.txtModelo.EnterMoveNextControl = True
        Me.txtModelo.Location = New System.Drawing.Point(2, 22)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelo.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtModelo.Properties.Appearance.Options.UseFont = True
        Me.txtModelo.Properties.Appearance.Options.UseForeColor = True
        Me.txtModelo.Properties.MaxLength = 200
        Me.txtModelo.Size = New System.Drawing.Size(971, 26)
        Me.txtModelo.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraAnuncio)
        Me.PanelControl3.Controls.Add(Me.GroupControl8)
        Me.PanelControl3.Controls.Add(Me.GroupControl15)
        Me.PanelControl3.Controls.Add(Me.GroupControl17)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(975, 53)
        Me.PanelControl3.TabIndex = 0
        '
        'fraAnuncio
        '
        Me.fraAnuncio.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAnuncio.AppearanceCaption.Options.UseFont = True
        Me.fraAnuncio.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraAnuncio.Controls.Add(Me.txtDescricao)
        Me.fraAnuncio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraAnuncio.Location = New System.Drawing.Point(2, 2)
        Me.fraAnuncio.Name = "fraAnuncio"
        Me.fraAnuncio.Size = New System.Drawing.Size(610, 49)
        Me.fraAnuncio.TabIndex = 0
        Me.fraAnuncio.Text = "Descrição"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.EditValue = ""
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(2, 22)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescricao.Properties.MaxLength = 90
        Me.txtDescricao.Size = New System.Drawing.Size(606, 26)
        Me.txtDescricao.TabIndex = 2
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl8.Controls.Add(Me.txtMarca)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl8.Location = New System.Drawing.Point(612, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "Marca"
        '
        'txtMarca
        '
        Me.txtMarca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMarca.EditValue = ""
        Me.txtMarca.EnterMoveNextControl = True
        Me.txtMarca.Location = New System.Drawing.Point(2, 22)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMarca.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtMarca.Properties.Appearance.Options.UseFont = True
        Me.txtMarca.Properties.Appearance.Options.UseForeColor = True
        Me.txtMarca.Properties.MaxLength = 20
        Me.txtMarca.Size = New System.Drawing.Size(117, 26)
        Me.txtMarca.TabIndex = 3
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl15.Controls.Add(Me.txtGenero)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl15.Location = New System.Drawing.Point(733, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl15.TabIndex = 3
        Me.GroupControl15.Text = "Gênero"
        '
        'txtGenero
        '
        Me.txtGenero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGenero.EditValue = ""
        Me.txtGenero.EnterMoveNextControl = True
        Me.txtGenero.Location = New System.Drawing.Point(2, 22)
        Me.txtGenero.Name = "txtGenero"
        Me.txtGenero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGenero.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGenero.Properties.Appearance.Options.UseFont = True
        Me.txtGenero.Properties.Appearance.Options.UseForeColor = True
        Me.txtGenero.Properties.MaxLength = 30
        Me.txtGenero.Size = New System.Drawing.Size(117, 26)
        Me.txtGenero.TabIndex = 3
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl17.Controls.Add(Me.txtCategoria)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl17.Location = New System.Drawing.Point(854, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(119, 49)
        Me.GroupControl17.TabIndex = 4
        Me.GroupControl17.Text = "Categoria"
        '
        'txtCategoria
        '
        Me.txtCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria.EditValue = ""
        Me.txtCategoria.EnterMoveNextControl = True
        Me.txtCategoria.Location = New System.Drawing.Point(2, 22)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoria.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCategoria.Properties.Appearance.Options.UseFont = True
        Me.txtCategoria.Properties.Appearance.Options.UseForeColor = True
        Me.txtCategoria.Properties.MaxLength = 20
        Me.txtCategoria.Size = New System.Drawing.Size(115, 26)
        Me.txtCategoria.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(979, 64)
        Me.PanelControl1.TabIndex = 14
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(733, 60)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Descrição LordaNor"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Size = New System.Drawing.Size(729, 36)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(735, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(242, 60)
        Me.GroupControl2.TabIndex = 17
        Me.GroupControl2.Text = "Marca LordaNor"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Size = New System.Drawing.Size(238, 36)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "LabelControl2"
        '
        'frmMP_ProdutosManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 761)
        Me.Controls.Add(Me.fraCodigo)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Name = "frmMP_ProdutosManutencao"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produto Marketplace"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCodigo.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpmodelocorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelocorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraIncluiExcluiTamanho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraIncluiExcluiTamanho.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.txtCategoria3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.txtCategoria2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.txtCategoria1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.fraAtrib08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib08.ResumeLayout(False)
        CType(Me.LookUpEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib08BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib07.ResumeLayout(False)
        CType(Me.LookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib07BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib06.ResumeLayout(False)
        CType(Me.LookUpEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib06BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib05.ResumeLayout(False)
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib05BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib04.ResumeLayout(False)
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib04BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib03.ResumeLayout(False)
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib03BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib02.ResumeLayout(False)
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib02BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAtrib01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtrib01.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpatrib01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtCEST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.spGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.spPeso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.spAltura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spLargura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.spComprimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtModelo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraAnuncio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAnuncio.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
