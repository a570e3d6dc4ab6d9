Partial Class frmCR_EstoqueVendaPedido
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCR_EstoqueVendaPedido))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navFiltrar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMarkupMedio = New DevExpress.XtraEditors.LabelControl()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.scroll1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.fraRecebido = New DevExpress.XtraEditors.PanelControl()
        Me.cmdHojeRecebido = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.dtRecebido2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.dtRecebido1 = New DevExpress.XtraEditors.DateEdit()
        Me.rRecebido = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.fraCompras = New DevExpress.XtraEditors.PanelControl()
        Me.cmdHojeCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.dtCompras2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.dtCompras1 = New DevExpress.XtraEditors.DateEdit()
        Me.rCompras = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.fraAtradado = New DevExpress.XtraEditors.PanelControl()
        Me.cmdHojeAtraso = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.dtAtrasado2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.dtAtrasado1 = New DevExpress.XtraEditors.DateEdit()
        Me.rAtrasado = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.fraReceber = New DevExpress.XtraEditors.PanelControl()
        Me.cmdHojeReceber = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.dtReceber2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.dtReceber1 = New DevExpress.XtraEditors.DateEdit()
        Me.rReceber = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.fraVendas = New DevExpress.XtraEditors.PanelControl()
        Me.cmdHojeVendas = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVenda2 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.dtVenda1 = New DevExpress.XtraEditors.DateEdit()
        Me.rVendas = New DevExpress.XtraEditors.CheckEdit()
        Me.fraPreco = New DevExpress.XtraEditors.GroupControl()
        Me.fraValor = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.calMaximo = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.calMinimo = New DevExpress.XtraEditors.CalcEdit()
        Me.rPreco = New DevExpress.XtraEditors.CheckEdit()
        Me.fraModelo = New DevExpress.XtraEditors.GroupControl()
        Me.lblModelo = New DevExpress.XtraEditors.LabelControl()
        Me.optModelo = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbSubCategoria = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.SubcategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsProduto = New LordaNor.dsProduto()
        Me.rSubCategoria = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCategoria = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.CategoriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rCategoria = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGenero = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GeneroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rGenero = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGrupo = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rGrupo = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbMarca = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rMarca = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.EstoquevaloresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCR = New LordaNor.dsCR()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_loja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colqtd_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvenda_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcusto_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarkup_estoque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor_vendas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd_receber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvendas_receber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcusto_receber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtd_atrasado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvendas_atrasado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcusto_atrasado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        Me.scroll1.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.fraRecebido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRecebido.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.dtRecebido2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRecebido2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.dtRecebido1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRecebido1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rRecebido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.fraCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCompras.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.dtCompras2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompras2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.dtCompras1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompras1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.fraAtradado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtradado.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.dtAtrasado2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAtrasado2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.dtAtrasado1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAtrasado1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rAtrasado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.fraReceber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraReceber.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.dtReceber2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReceber2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.dtReceber1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReceber1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rReceber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraVendas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVendas.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtVenda2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVenda2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.dtVenda1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVenda1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rVendas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPreco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPreco.SuspendLayout()
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValor.SuspendLayout()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.calMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.calMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rPreco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraModelo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraModelo.SuspendLayout()
        CType(Me.optModelo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.cmbSubCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubcategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rSubCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rGenero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.cmbMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rMarca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstoquevaloresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.NavBarControl1)
        Me.PanelControl4.Controls.Add(Me.GroupControl14)
        Me.PanelControl4.Controls.Add(Me.fraLayout)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(125, 670)
        Me.PanelControl4.TabIndex = 33
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navImprimir, Me.navFiltrar})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 532)
        Me.NavBarControl1.TabIndex = 32
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navFiltrar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navFiltrar
        '
        Me.navFiltrar.Caption = "Filtrar"
        Me.navFiltrar.ImageOptions.SvgImage = CType(resources.GetObject("navFiltrar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFiltrar.Name = "navFiltrar"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.lblMarkupMedio)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl14.Location = New System.Drawing.Point(2, 534)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(121, 60)
        Me.GroupControl14.TabIndex = 34
        Me.GroupControl14.Text = "Markup Médio"
        '
        'lblMarkupMedio
        '
        Me.lblMarkupMedio.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMarkupMedio.Appearance.Options.UseFont = True
        Me.lblMarkupMedio.Appearance.Options.UseTextOptions = True
        Me.lblMarkupMedio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMarkupMedio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMarkupMedio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMarkupMedio.Location = New System.Drawing.Point(2, 22)
        Me.lblMarkupMedio.Name = "lblMarkupMedio"
        Me.lblMarkupMedio.Size = New System.Drawing.Size(117, 36)
        Me.lblMarkupMedio.TabIndex = 0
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
        Me.fraLayout.Location = New System.Drawing.Point(2, 594)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 33
        Me.fraLayout.Text = "Layout"
        Me.fraLayout.Visible = False
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 35
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 34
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
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 301
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(301, 670)
        Me.NavBarControl2.TabIndex = 34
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
        Me.NavBarGroup2.GroupClientHeight = 748
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.scroll1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(301, 637)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'scroll1
        '
        Me.scroll1.Controls.Add(Me.GroupControl18)
        Me.scroll1.Controls.Add(Me.GroupControl15)
        Me.scroll1.Controls.Add(Me.GroupControl10)
        Me.scroll1.Controls.Add(Me.GroupControl6)
        Me.scroll1.Controls.Add(Me.GroupControl2)
        Me.scroll1.Controls.Add(Me.fraPreco)
        Me.scroll1.Controls.Add(Me.fraModelo)
        Me.scroll1.Controls.Add(Me.PanelControl5)
        Me.scroll1.Controls.Add(Me.PanelControl2)
        Me.scroll1.Controls.Add(Me.GroupControl13)
        Me.scroll1.Dock = System.Windows.Forms.DockStyle.Left
        Me.scroll1.Location = New System.Drawing.Point(0, 0)
        Me.scroll1.Name = "scroll1"
        Me.scroll1.Size = New System.Drawing.Size(301, 637)
        Me.scroll1.TabIndex = 1
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.Controls.Add(Me.fraRecebido)
        Me.GroupControl18.Controls.Add(Me.rRecebido)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl18.Location = New System.Drawing.Point(0, 667)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(284, 74)
        Me.GroupControl18.TabIndex = 43
        Me.GroupControl18.Text = "Compras Recebidas"
        '
        'fraRecebido
        '
        Me.fraRecebido.Controls.Add(Me.cmdHojeRecebido)
        Me.fraRecebido.Controls.Add(Me.GroupControl19)
        Me.fraRecebido.Controls.Add(Me.GroupControl20)
        Me.fraRecebido.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraRecebido.Location = New System.Drawing.Point(27, 22)
        Me.fraRecebido.Name = "fraRecebido"
        Me.fraRecebido.Size = New System.Drawing.Size(255, 50)
        Me.fraRecebido.TabIndex = 20
        '
        'cmdHojeRecebido
        '
        Me.cmdHojeRecebido.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHojeRecebido.Appearance.Options.UseFont = True
        Me.cmdHojeRecebido.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHojeRecebido.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdHojeRecebido.ImageOptions.SvgImage = CType(resources.GetObject("cmdHojeRecebido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHojeRecebido.Location = New System.Drawing.Point(218, 2)
        Me.cmdHojeRecebido.Name = "cmdHojeRecebido"
        Me.cmdHojeRecebido.Size = New System.Drawing.Size(35, 46)
        Me.cmdHojeRecebido.TabIndex = 19
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.dtRecebido2)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl19.TabIndex = 1
        Me.GroupControl19.Text = "Final"
        '
        'dtRecebido2
        '
        Me.dtRecebido2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtRecebido2.EditValue = Nothing
        Me.dtRecebido2.Location = New System.Drawing.Point(2, 22)
        Me.dtRecebido2.Name = "dtRecebido2"
        Me.dtRecebido2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtRecebido2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtRecebido2.Properties.Appearance.Options.UseFont = True
        Me.dtRecebido2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRecebido2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRecebido2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtRecebido2.Size = New System.Drawing.Size(99, 24)
        Me.dtRecebido2.TabIndex = 7
        '
        'GroupControl20
        '
        Me.GroupControl20.Controls.Add(Me.dtRecebido1)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl20.TabIndex = 0
        Me.GroupControl20.Text = "Início"
        '
        'dtRecebido1
        '
        Me.dtRecebido1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtRecebido1.EditValue = Nothing
        Me.dtRecebido1.Location = New System.Drawing.Point(2, 22)
        Me.dtRecebido1.Name = "dtRecebido1"
        Me.dtRecebido1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtRecebido1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtRecebido1.Properties.Appearance.Options.UseFont = True
        Me.dtRecebido1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRecebido1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRecebido1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtRecebido1.Size = New System.Drawing.Size(108, 24)
        Me.dtRecebido1.TabIndex = 6
        '
        'rRecebido
        '
        Me.rRecebido.Location = New System.Drawing.Point(7, 37)
        Me.rRecebido.Name = "rRecebido"
        Me.rRecebido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rRecebido.Properties.Appearance.Options.UseFont = True
        Me.rRecebido.Properties.Caption = ""
        Me.rRecebido.Size = New System.Drawing.Size(17, 20)
        Me.rRecebido.TabIndex = 17
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.fraCompras)
        Me.GroupControl15.Controls.Add(Me.rCompras)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(0, 593)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(284, 74)
        Me.GroupControl15.TabIndex = 42
        Me.GroupControl15.Text = "Compras Efetuadas"
        '
        'fraCompras
        '
        Me.fraCompras.Controls.Add(Me.cmdHojeCompras)
        Me.fraCompras.Controls.Add(Me.GroupControl16)
        Me.fraCompras.Controls.Add(Me.GroupControl17)
        Me.fraCompras.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraCompras.Location = New System.Drawing.Point(27, 22)
        Me.fraCompras.Name = "fraCompras"
        Me.fraCompras.Size = New System.Drawing.Size(255, 50)
        Me.fraCompras.TabIndex = 20
        '
        'cmdHojeCompras
        '
        Me.cmdHojeCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHojeCompras.Appearance.Options.UseFont = True
        Me.cmdHojeCompras.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHojeCompras.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdHojeCompras.ImageOptions.SvgImage = CType(resources.GetObject("cmdHojeCompras.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHojeCompras.Location = New System.Drawing.Point(218, 2)
        Me.cmdHojeCompras.Name = "cmdHojeCompras"
        Me.cmdHojeCompras.Size = New System.Drawing.Size(35, 46)
        Me.cmdHojeCompras.TabIndex = 19
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.dtCompras2)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Final"
        '
        'dtCompras2
        '
        Me.dtCompras2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtCompras2.EditValue = Nothing
        Me.dtCompras2.Location = New System.Drawing.Point(2, 22)
        Me.dtCompras2.Name = "dtCompras2"
        Me.dtCompras2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtCompras2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCompras2.Properties.Appearance.Options.UseFont = True
        Me.dtCompras2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCompras2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCompras2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtCompras2.Size = New System.Drawing.Size(99, 24)
        Me.dtCompras2.TabIndex = 7
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.dtCompras1)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl17.TabIndex = 0
        Me.GroupControl17.Text = "Início"
        '
        'dtCompras1
        '
        Me.dtCompras1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtCompras1.EditValue = Nothing
        Me.dtCompras1.Location = New System.Drawing.Point(2, 22)
        Me.dtCompras1.Name = "dtCompras1"
        Me.dtCompras1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtCompras1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCompras1.Properties.Appearance.Options.UseFont = True
        Me.dtCompras1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCompras1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCompras1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtCompras1.Size = New System.Drawing.Size(108, 24)
        Me.dtCompras1.TabIndex = 6
        '
        'rCompras
        '
        Me.rCompras.Location = New System.Drawing.Point(7, 37)
        Me.rCompras.Name = "rCompras"
        Me.rCompras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCompras.Properties.Appearance.Options.UseFont = True
        Me.rCompras.Properties.Caption = ""
        Me.rCompras.Size = New System.Drawing.Size(17, 20)
        Me.rCompras.TabIndex = 17
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.fraAtradado)
        Me.GroupControl10.Controls.Add(Me.rAtrasado)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(0, 519)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(284, 74)
        Me.GroupControl10.TabIndex = 40
        Me.GroupControl10.Text = "Mercadorias Atrasadas"
        '
        'fraAtradado
        '
        Me.fraAtradado.Controls.Add(Me.cmdHojeAtraso)
        Me.fraAtradado.Controls.Add(Me.GroupControl11)
        Me.fraAtradado.Controls.Add(Me.GroupControl12)
        Me.fraAtradado.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraAtradado.Location = New System.Drawing.Point(27, 22)
        Me.fraAtradado.Name = "fraAtradado"
        Me.fraAtradado.Size = New System.Drawing.Size(255, 50)
        Me.fraAtradado.TabIndex = 20
        '
        'cmdHojeAtraso
        '
        Me.cmdHojeAtraso.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHojeAtraso.Appearance.Options.UseFont = True
        Me.cmdHojeAtraso.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHojeAtraso.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdHojeAtraso.ImageOptions.SvgImage = CType(resources.GetObject("cmdHojeAtraso.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHojeAtraso.Location = New System.Drawing.Point(218, 2)
        Me.cmdHojeAtraso.Name = "cmdHojeAtraso"
        Me.cmdHojeAtraso.Size = New System.Drawing.Size(35, 46)
        Me.cmdHojeAtraso.TabIndex = 19
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.dtAtrasado2)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Final"
        '
        'dtAtrasado2
        '
        Me.dtAtrasado2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtAtrasado2.EditValue = Nothing
        Me.dtAtrasado2.Location = New System.Drawing.Point(2, 22)
        Me.dtAtrasado2.Name = "dtAtrasado2"
        Me.dtAtrasado2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtAtrasado2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtAtrasado2.Properties.Appearance.Options.UseFont = True
        Me.dtAtrasado2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAtrasado2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAtrasado2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtAtrasado2.Size = New System.Drawing.Size(99, 24)
        Me.dtAtrasado2.TabIndex = 7
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.dtAtrasado1)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Início"
        '
        'dtAtrasado1
        '
        Me.dtAtrasado1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtAtrasado1.EditValue = Nothing
        Me.dtAtrasado1.Location = New System.Drawing.Point(2, 22)
        Me.dtAtrasado1.Name = "dtAtrasado1"
        Me.dtAtrasado1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtAtrasado1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtAtrasado1.Properties.Appearance.Options.UseFont = True
        Me.dtAtrasado1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAtrasado1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAtrasado1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtAtrasado1.Size = New System.Drawing.Size(108, 24)
        Me.dtAtrasado1.TabIndex = 6
        '
        'rAtrasado
        '
        Me.rAtrasado.Location = New System.Drawing.Point(7, 37)
        Me.rAtrasado.Name = "rAtrasado"
        Me.rAtrasado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rAtrasado.Properties.Appearance.Options.UseFont = True
        Me.rAtrasado.Properties.Caption = ""
        Me.rAtrasado.Size = New System.Drawing.Size(17, 20)
        Me.rAtrasado.TabIndex = 17
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.fraReceber)
        Me.GroupControl6.Controls.Add(Me.rReceber)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(0, 445)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(284, 74)
        Me.GroupControl6.TabIndex = 39
        Me.GroupControl6.Text = "Mercadorias a Receber"
        '
        'fraReceber
        '
        Me.fraReceber.Controls.Add(Me.cmdHojeReceber)
        Me.fraReceber.Controls.Add(Me.GroupControl7)
        Me.fraReceber.Controls.Add(Me.GroupControl8)
        Me.fraReceber.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraReceber.Location = New System.Drawing.Point(27, 22)
        Me.fraReceber.Name = "fraReceber"
        Me.fraReceber.Size = New System.Drawing.Size(255, 50)
        Me.fraReceber.TabIndex = 20
        '
        'cmdHojeReceber
        '
        Me.cmdHojeReceber.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHojeReceber.Appearance.Options.UseFont = True
        Me.cmdHojeReceber.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHojeReceber.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdHojeReceber.ImageOptions.SvgImage = CType(resources.GetObject("cmdHojeReceber.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHojeReceber.Location = New System.Drawing.Point(218, 2)
        Me.cmdHojeReceber.Name = "cmdHojeReceber"
        Me.cmdHojeReceber.Size = New System.Drawing.Size(35, 46)
        Me.cmdHojeReceber.TabIndex = 19
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.dtReceber2)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Final"
        '
        'dtReceber2
        '
        Me.dtReceber2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtReceber2.EditValue = Nothing
        Me.dtReceber2.Location = New System.Drawing.Point(2, 22)
        Me.dtReceber2.Name = "dtReceber2"
        Me.dtReceber2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtReceber2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtReceber2.Properties.Appearance.Options.UseFont = True
        Me.dtReceber2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtReceber2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtReceber2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtReceber2.Size = New System.Drawing.Size(99, 24)
        Me.dtReceber2.TabIndex = 7
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.dtReceber1)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Início"
        '
        'dtReceber1
        '
        Me.dtReceber1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtReceber1.EditValue = Nothing
        Me.dtReceber1.Location = New System.Drawing.Point(2, 22)
        Me.dtReceber1.Name = "dtReceber1"
        Me.dtReceber1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtReceber1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtReceber1.Properties.Appearance.Options.UseFont = True
        Me.dtReceber1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtReceber1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtReceber1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtReceber1.Size = New System.Drawing.Size(108, 24)
        Me.dtReceber1.TabIndex = 6
        '
        'rReceber
        '
        Me.rReceber.Location = New System.Drawing.Point(7, 37)
        Me.rReceber.Name = "rReceber"
        Me.rReceber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rReceber.Properties.Appearance.Options.UseFont = True
        Me.rReceber.Properties.Caption = ""
        Me.rReceber.Size = New System.Drawing.Size(17, 20)
        Me.rReceber.TabIndex = 17
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.fraVendas)
        Me.GroupControl2.Controls.Add(Me.rVendas)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 371)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(284, 74)
        Me.GroupControl2.TabIndex = 38
        Me.GroupControl2.Text = "Período Vendas"
        '
        'fraVendas
        '
        Me.fraVendas.Controls.Add(Me.cmdHojeVendas)
        Me.fraVendas.Controls.Add(Me.GroupControl5)
        Me.fraVendas.Controls.Add(Me.GroupControl4)
        Me.fraVendas.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraVendas.Location = New System.Drawing.Point(27, 22)
        Me.fraVendas.Name = "fraVendas"
        Me.fraVendas.Size = New System.Drawing.Size(255, 50)
        Me.fraVendas.TabIndex = 20
        '
        'cmdHojeVendas
        '
        Me.cmdHojeVendas.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHojeVendas.Appearance.Options.UseFont = True
        Me.cmdHojeVendas.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHojeVendas.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdHojeVendas.ImageOptions.SvgImage = CType(resources.GetObject("cmdHojeVendas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHojeVendas.Location = New System.Drawing.Point(218, 2)
        Me.cmdHojeVendas.Name = "cmdHojeVendas"
        Me.cmdHojeVendas.Size = New System.Drawing.Size(35, 46)
        Me.cmdHojeVendas.TabIndex = 19
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.dtVenda2)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Final"
        '
        'dtVenda2
        '
        Me.dtVenda2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVenda2.EditValue = Nothing
        Me.dtVenda2.Location = New System.Drawing.Point(2, 22)
        Me.dtVenda2.Name = "dtVenda2"
        Me.dtVenda2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVenda2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVenda2.Properties.Appearance.Options.UseFont = True
        Me.dtVenda2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVenda2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVenda2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVenda2.Size = New System.Drawing.Size(99, 24)
        Me.dtVenda2.TabIndex = 7
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.dtVenda1)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Início"
        '
        'dtVenda1
        '
        Me.dtVenda1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtVenda1.EditValue = Nothing
        Me.dtVenda1.Location = New System.Drawing.Point(2, 22)
        Me.dtVenda1.Name = "dtVenda1"
        Me.dtVenda1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtVenda1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVenda1.Properties.Appearance.Options.UseFont = True
        Me.dtVenda1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVenda1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVenda1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtVenda1.Size = New System.Drawing.Size(108, 24)
        Me.dtVenda1.TabIndex = 6
        '
        'rVendas
        '
        Me.rVendas.Location = New System.Drawing.Point(7, 37)
        Me.rVendas.Name = "rVendas"
        Me.rVendas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rVendas.Properties.Appearance.Options.UseFont = True
        Me.rVendas.Properties.Caption = ""
        Me.rVendas.Size = New System.Drawing.Size(17, 20)
        Me.rVendas.TabIndex = 17
        '
        'fraPreco
        '
        Me.fraPreco.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPreco.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPreco.AppearanceCaption.Options.UseFont = True
        Me.fraPreco.AppearanceCaption.Options.UseForeColor = True
        Me.fraPreco.Controls.Add(Me.fraValor)
        Me.fraPreco.Controls.Add(Me.rPreco)
        Me.fraPreco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPreco.Location = New System.Drawing.Point(0, 297)
        Me.fraPreco.Name = "fraPreco"
        Me.fraPreco.Size = New System.Drawing.Size(284, 74)
        Me.fraPreco.TabIndex = 48
        Me.fraPreco.Text = "Preço de Venda do Produto"
        '
        'fraValor
        '
        Me.fraValor.Controls.Add(Me.GroupControl24)
        Me.fraValor.Controls.Add(Me.GroupControl25)
        Me.fraValor.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraValor.Location = New System.Drawing.Point(27, 22)
        Me.fraValor.Name = "fraValor"
        Me.fraValor.Size = New System.Drawing.Size(255, 50)
        Me.fraValor.TabIndex = 20
        '
        'GroupControl24
        '
        Me.GroupControl24.Controls.Add(Me.calMaximo)
        Me.GroupControl24.Location = New System.Drawing.Point(114, 2)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(103, 46)
        Me.GroupControl24.TabIndex = 1
        Me.GroupControl24.Text = "Valor Máximo"
        '
        'calMaximo
        '
        Me.calMaximo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calMaximo.Location = New System.Drawing.Point(2, 22)
        Me.calMaximo.Name = "calMaximo"
        Me.calMaximo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calMaximo.Properties.Appearance.Options.UseFont = True
        Me.calMaximo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.calMaximo.Properties.DisplayFormat.FormatString = "n2"
        Me.calMaximo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMaximo.Properties.EditFormat.FormatString = "n2"
        Me.calMaximo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMaximo.Properties.MaskSettings.Set("mask", "n2")
        Me.calMaximo.Properties.MaxLength = 8
        Me.calMaximo.Size = New System.Drawing.Size(99, 24)
        Me.calMaximo.TabIndex = 1
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.calMinimo)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(112, 46)
        Me.GroupControl25.TabIndex = 0
        Me.GroupControl25.Text = "Valor Mínimo"
        '
        'calMinimo
        '
        Me.calMinimo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calMinimo.Location = New System.Drawing.Point(2, 22)
        Me.calMinimo.Name = "calMinimo"
        Me.calMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calMinimo.Properties.Appearance.Options.UseFont = True
        Me.calMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.calMinimo.Properties.DisplayFormat.FormatString = "n2"
        Me.calMinimo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMinimo.Properties.EditFormat.FormatString = "n2"
        Me.calMinimo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calMinimo.Properties.MaskSettings.Set("mask", "n2")
        Me.calMinimo.Properties.MaxLength = 8
        Me.calMinimo.Size = New System.Drawing.Size(108, 24)
        Me.calMinimo.TabIndex = 0
        '
        'rPreco
        '
        Me.rPreco.Location = New System.Drawing.Point(7, 37)
        Me.rPreco.Name = "rPreco"
        Me.rPreco.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rPreco.Properties.Appearance.Options.UseFont = True
        Me.rPreco.Properties.Caption = ""
        Me.rPreco.Size = New System.Drawing.Size(17, 20)
        Me.rPreco.TabIndex = 17
        '
        'fraModelo
        '
        Me.fraModelo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraModelo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraModelo.AppearanceCaption.Options.UseFont = True
        Me.fraModelo.AppearanceCaption.Options.UseForeColor = True
        Me.fraModelo.Controls.Add(Me.lblModelo)
        Me.fraModelo.Controls.Add(Me.optModelo)
        Me.fraModelo.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Buscar", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraModelo.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraModelo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraModelo.Location = New System.Drawing.Point(0, 198)
        Me.fraModelo.Name = "fraModelo"
        Me.fraModelo.Size = New System.Drawing.Size(284, 99)
        Me.fraModelo.TabIndex = 47
        Me.fraModelo.Text = "Referência/Modelo"
        '
        'lblModelo
        '
        Me.lblModelo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelo.Appearance.Options.UseFont = True
        Me.lblModelo.Appearance.Options.UseTextOptions = True
        Me.lblModelo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblModelo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblModelo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblModelo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblModelo.Location = New System.Drawing.Point(2, 54)
        Me.lblModelo.Name = "lblModelo"
        Me.lblModelo.Padding = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.lblModelo.Size = New System.Drawing.Size(280, 43)
        Me.lblModelo.TabIndex = 0
        '
        'optModelo
        '
        Me.optModelo.Dock = System.Windows.Forms.DockStyle.Top
        Me.optModelo.Location = New System.Drawing.Point(2, 22)
        Me.optModelo.Name = "optModelo"
        Me.optModelo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optModelo.Properties.Appearance.Options.UseFont = True
        Me.optModelo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optModelo.Size = New System.Drawing.Size(280, 32)
        Me.optModelo.TabIndex = 2
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl21)
        Me.PanelControl5.Controls.Add(Me.GroupControl9)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 125)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(284, 73)
        Me.PanelControl5.TabIndex = 46
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.cmbSubCategoria)
        Me.GroupControl21.Controls.Add(Me.rSubCategoria)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl21.Location = New System.Drawing.Point(143, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(139, 69)
        Me.GroupControl21.TabIndex = 44
        Me.GroupControl21.Text = "Sub Categoria"
        '
        'cmbSubCategoria
        '
        Me.cmbSubCategoria.Location = New System.Drawing.Point(5, 44)
        Me.cmbSubCategoria.Name = "cmbSubCategoria"
        Me.cmbSubCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSubCategoria.Properties.DataSource = Me.SubcategoriaBindingSource
        Me.cmbSubCategoria.Properties.DisplayMember = "descricao"
        Me.cmbSubCategoria.Properties.DropDownRows = 15
        Me.cmbSubCategoria.Properties.ValueMember = "codigo"
        Me.cmbSubCategoria.Size = New System.Drawing.Size(130, 22)
        Me.cmbSubCategoria.TabIndex = 36
        '
        'SubcategoriaBindingSource
        '
        Me.SubcategoriaBindingSource.DataMember = "subcategoria"
        Me.SubcategoriaBindingSource.DataSource = Me.DsProduto
        '
        'DsProduto
        '
        Me.DsProduto.DataSetName = "dsProduto"
        Me.DsProduto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rSubCategoria
        '
        Me.rSubCategoria.Location = New System.Drawing.Point(5, 24)
        Me.rSubCategoria.Name = "rSubCategoria"
        Me.rSubCategoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rSubCategoria.Properties.Appearance.Options.UseFont = True
        Me.rSubCategoria.Properties.Caption = "Escolher"
        Me.rSubCategoria.Size = New System.Drawing.Size(65, 20)
        Me.rSubCategoria.TabIndex = 22
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.cmbCategoria)
        Me.GroupControl9.Controls.Add(Me.rCategoria)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(141, 69)
        Me.GroupControl9.TabIndex = 35
        Me.GroupControl9.Text = "Categoria"
        '
        'cmbCategoria
        '
        Me.cmbCategoria.Location = New System.Drawing.Point(5, 44)
        Me.cmbCategoria.Name = "cmbCategoria"
        Me.cmbCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCategoria.Properties.DataSource = Me.CategoriaBindingSource
        Me.cmbCategoria.Properties.DisplayMember = "descricao"
        Me.cmbCategoria.Properties.DropDownRows = 15
        Me.cmbCategoria.Properties.ValueMember = "codigo"
        Me.cmbCategoria.Size = New System.Drawing.Size(131, 22)
        Me.cmbCategoria.TabIndex = 36
        '
        'CategoriaBindingSource
        '
        Me.CategoriaBindingSource.DataMember = "categoria"
        Me.CategoriaBindingSource.DataSource = Me.DsProduto
        '
        'rCategoria
        '
        Me.rCategoria.Location = New System.Drawing.Point(5, 24)
        Me.rCategoria.Name = "rCategoria"
        Me.rCategoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCategoria.Properties.Appearance.Options.UseFont = True
        Me.rCategoria.Properties.Caption = "Escolher"
        Me.rCategoria.Size = New System.Drawing.Size(65, 20)
        Me.rCategoria.TabIndex = 22
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(284, 73)
        Me.PanelControl2.TabIndex = 45
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmbGenero)
        Me.GroupControl1.Controls.Add(Me.rGenero)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(143, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(139, 69)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "Gênero"
        '
        'cmbGenero
        '
        Me.cmbGenero.Location = New System.Drawing.Point(5, 44)
        Me.cmbGenero.Name = "cmbGenero"
        Me.cmbGenero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGenero.Properties.DataSource = Me.GeneroBindingSource
        Me.cmbGenero.Properties.DisplayMember = "descricao"
        Me.cmbGenero.Properties.DropDownRows = 15
        Me.cmbGenero.Properties.ValueMember = "codigo"
        Me.cmbGenero.Size = New System.Drawing.Size(130, 22)
        Me.cmbGenero.TabIndex = 36
        '
        'GeneroBindingSource
        '
        Me.GeneroBindingSource.DataMember = "genero"
        Me.GeneroBindingSource.DataSource = Me.DsProduto
        '
        'rGenero
        '
        Me.rGenero.Location = New System.Drawing.Point(5, 24)
        Me.rGenero.Name = "rGenero"
        Me.rGenero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGenero.Properties.Appearance.Options.UseFont = True
        Me.rGenero.Properties.Caption = "Escolher"
        Me.rGenero.Size = New System.Drawing.Size(65, 20)
        Me.rGenero.TabIndex = 19
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbGrupo)
        Me.GroupControl3.Controls.Add(Me.rGrupo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(141, 69)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Grupo"
        '
        'cmbGrupo
        '
        Me.cmbGrupo.Location = New System.Drawing.Point(5, 44)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo.Properties.DataSource = Me.GrupoBindingSource
        Me.cmbGrupo.Properties.DisplayMember = "descricao"
        Me.cmbGrupo.Properties.DropDownRows = 15
        Me.cmbGrupo.Properties.ValueMember = "codigo"
        Me.cmbGrupo.Size = New System.Drawing.Size(131, 22)
        Me.cmbGrupo.TabIndex = 35
        '
        'GrupoBindingSource
        '
        Me.GrupoBindingSource.DataMember = "grupo"
        Me.GrupoBindingSource.DataSource = Me.DsProduto
        '
        'rGrupo
        '
        Me.rGrupo.Location = New System.Drawing.Point(5, 24)
        Me.rGrupo.Name = "rGrupo"
        Me.rGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rGrupo.Properties.Appearance.Options.UseFont = True
        Me.rGrupo.Properties.Caption = "Escolher"
        Me.rGrupo.Size = New System.Drawing.Size(65, 20)
        Me.rGrupo.TabIndex = 16
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.cmbMarca)
        Me.GroupControl13.Controls.Add(Me.rMarca)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl13.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(284, 52)
        Me.GroupControl13.TabIndex = 41
        Me.GroupControl13.Text = "Marca"
        '
        'cmbMarca
        '
        Me.cmbMarca.Location = New System.Drawing.Point(76, 25)
        Me.cmbMarca.Name = "cmbMarca"
        Me.cmbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMarca.Properties.DataSource = Me.MarcaBindingSource
        Me.cmbMarca.Properties.DisplayMember = "descricao"
        Me.cmbMarca.Properties.DropDownRows = 15
        Me.cmbMarca.Properties.ValueMember = "codigo"
        Me.cmbMarca.Size = New System.Drawing.Size(202, 22)
        Me.cmbMarca.TabIndex = 36
        '
        'MarcaBindingSource
        '
        Me.MarcaBindingSource.DataMember = "marca"
        Me.MarcaBindingSource.DataSource = Me.DsProduto
        '
        'rMarca
        '
        Me.rMarca.Location = New System.Drawing.Point(5, 26)
        Me.rMarca.Name = "rMarca"
        Me.rMarca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rMarca.Properties.Appearance.Options.UseFont = True
        Me.rMarca.Properties.Caption = "Escolher"
        Me.rMarca.Size = New System.Drawing.Size(65, 20)
        Me.rMarca.TabIndex = 16
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EstoquevaloresBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(426, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit6})
        Me.GridControl1.Size = New System.Drawing.Size(572, 670)
        Me.GridControl1.TabIndex = 35
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'EstoquevaloresBindingSource
        '
        Me.EstoquevaloresBindingSource.DataMember = "estoque_valores"
        Me.EstoquevaloresBindingSource.DataSource = Me.DsCR
        '
        'DsCR
        '
        Me.DsCR.DataSetName = "dsCR"
        Me.DsCR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_loja, Me.colqtd_estoque, Me.colvenda_estoque, Me.colcusto_estoque, Me.colmarkup_estoque, Me.colqtd_vendas, Me.colvalor_vendas, Me.colqtd_receber, Me.colvendas_receber, Me.colcusto_receber, Me.colqtd_atrasado, Me.colvendas_atrasado, Me.colcusto_atrasado, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colcod_loja, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colcod_loja
        '
        Me.colcod_loja.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceCell.Options.UseFont = True
        Me.colcod_loja.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_loja.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_loja.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_loja.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcod_loja.AppearanceHeader.Options.UseFont = True
        Me.colcod_loja.AppearanceHeader.Options.UseForeColor = True
        Me.colcod_loja.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_loja.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_loja.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_loja.Caption = "Loja"
        Me.colcod_loja.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.colcod_loja.FieldName = "cod_loja"
        Me.colcod_loja.Name = "colcod_loja"
        Me.colcod_loja.OptionsColumn.AllowEdit = False
        Me.colcod_loja.OptionsColumn.AllowFocus = False
        Me.colcod_loja.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_loja.Visible = True
        Me.colcod_loja.VisibleIndex = 0
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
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
        'colqtd_estoque
        '
        Me.colqtd_estoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_estoque.AppearanceCell.Options.UseFont = True
        Me.colqtd_estoque.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_estoque.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_estoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_estoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_estoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_estoque.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_estoque.AppearanceHeader.Options.UseFont = True
        Me.colqtd_estoque.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_estoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_estoque.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_estoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_estoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_estoque.Caption = "Qtd. Estoque"
        Me.colqtd_estoque.DisplayFormat.FormatString = "n0"
        Me.colqtd_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_estoque.FieldName = "qtd_estoque"
        Me.colqtd_estoque.Name = "colqtd_estoque"
        Me.colqtd_estoque.OptionsColumn.AllowEdit = False
        Me.colqtd_estoque.OptionsColumn.AllowFocus = False
        Me.colqtd_estoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_estoque", "{0:n0}")})
        Me.colqtd_estoque.Visible = True
        Me.colqtd_estoque.VisibleIndex = 1
        '
        'colvenda_estoque
        '
        Me.colvenda_estoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvenda_estoque.AppearanceCell.Options.UseFont = True
        Me.colvenda_estoque.AppearanceCell.Options.UseTextOptions = True
        Me.colvenda_estoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvenda_estoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvenda_estoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvenda_estoque.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvenda_estoque.AppearanceHeader.Options.UseFont = True
        Me.colvenda_estoque.AppearanceHeader.Options.UseForeColor = True
        Me.colvenda_estoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colvenda_estoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvenda_estoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvenda_estoque.Caption = "Valor Venda Estoque"
        Me.colvenda_estoque.DisplayFormat.FormatString = "n2"
        Me.colvenda_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvenda_estoque.FieldName = "venda_estoque"
        Me.colvenda_estoque.Name = "colvenda_estoque"
        Me.colvenda_estoque.OptionsColumn.AllowEdit = False
        Me.colvenda_estoque.OptionsColumn.AllowFocus = False
        Me.colvenda_estoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "venda_estoque", "{0:n2}")})
        Me.colvenda_estoque.Visible = True
        Me.colvenda_estoque.VisibleIndex = 2
        '
        'colcusto_estoque
        '
        Me.colcusto_estoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_estoque.AppearanceCell.Options.UseFont = True
        Me.colcusto_estoque.AppearanceCell.Options.UseTextOptions = True
        Me.colcusto_estoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_estoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_estoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_estoque.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcusto_estoque.AppearanceHeader.Options.UseFont = True
        Me.colcusto_estoque.AppearanceHeader.Options.UseForeColor = True
        Me.colcusto_estoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colcusto_estoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_estoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_estoque.Caption = "Valor Custo Estoque"
        Me.colcusto_estoque.DisplayFormat.FormatString = "n2"
        Me.colcusto_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcusto_estoque.FieldName = "custo_estoque"
        Me.colcusto_estoque.Name = "colcusto_estoque"
        Me.colcusto_estoque.OptionsColumn.AllowEdit = False
        Me.colcusto_estoque.OptionsColumn.AllowFocus = False
        Me.colcusto_estoque.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custo_estoque", "{0:n2}")})
        Me.colcusto_estoque.Visible = True
        Me.colcusto_estoque.VisibleIndex = 3
        '
        'colmarkup_estoque
        '
        Me.colmarkup_estoque.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarkup_estoque.AppearanceCell.Options.UseFont = True
        Me.colmarkup_estoque.AppearanceCell.Options.UseTextOptions = True
        Me.colmarkup_estoque.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarkup_estoque.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarkup_estoque.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarkup_estoque.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarkup_estoque.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colmarkup_estoque.AppearanceHeader.Options.UseFont = True
        Me.colmarkup_estoque.AppearanceHeader.Options.UseForeColor = True
        Me.colmarkup_estoque.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarkup_estoque.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarkup_estoque.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarkup_estoque.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarkup_estoque.Caption = "Markup Estoque"
        Me.colmarkup_estoque.DisplayFormat.FormatString = "n2"
        Me.colmarkup_estoque.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmarkup_estoque.FieldName = "markup_estoque"
        Me.colmarkup_estoque.Name = "colmarkup_estoque"
        Me.colmarkup_estoque.OptionsColumn.AllowEdit = False
        Me.colmarkup_estoque.OptionsColumn.AllowFocus = False
        Me.colmarkup_estoque.Visible = True
        Me.colmarkup_estoque.VisibleIndex = 4
        '
        'colqtd_vendas
        '
        Me.colqtd_vendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_vendas.AppearanceCell.Options.UseFont = True
        Me.colqtd_vendas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_vendas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_vendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_vendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_vendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_vendas.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_vendas.AppearanceHeader.Options.UseFont = True
        Me.colqtd_vendas.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_vendas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_vendas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_vendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_vendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_vendas.Caption = "Qtd. Vendas"
        Me.colqtd_vendas.DisplayFormat.FormatString = "n0"
        Me.colqtd_vendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_vendas.FieldName = "qtd_vendas"
        Me.colqtd_vendas.Name = "colqtd_vendas"
        Me.colqtd_vendas.OptionsColumn.AllowEdit = False
        Me.colqtd_vendas.OptionsColumn.AllowFocus = False
        Me.colqtd_vendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_vendas", "{0:n0}")})
        Me.colqtd_vendas.Visible = True
        Me.colqtd_vendas.VisibleIndex = 5
        '
        'colvalor_vendas
        '
        Me.colvalor_vendas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor_vendas.AppearanceCell.Options.UseFont = True
        Me.colvalor_vendas.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor_vendas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor_vendas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor_vendas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor_vendas.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvalor_vendas.AppearanceHeader.Options.UseFont = True
        Me.colvalor_vendas.AppearanceHeader.Options.UseForeColor = True
        Me.colvalor_vendas.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor_vendas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor_vendas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor_vendas.Caption = "Valor Vendas"
        Me.colvalor_vendas.DisplayFormat.FormatString = "n2"
        Me.colvalor_vendas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor_vendas.FieldName = "valor_vendas"
        Me.colvalor_vendas.Name = "colvalor_vendas"
        Me.colvalor_vendas.OptionsColumn.AllowEdit = False
        Me.colvalor_vendas.OptionsColumn.AllowFocus = False
        Me.colvalor_vendas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor_vendas", "{0:n2}")})
        Me.colvalor_vendas.Visible = True
        Me.colvalor_vendas.VisibleIndex = 6
        '
        'colqtd_receber
        '
        Me.colqtd_receber.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_receber.AppearanceCell.Options.UseFont = True
        Me.colqtd_receber.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_receber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_receber.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_receber.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_receber.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_receber.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_receber.AppearanceHeader.Options.UseFont = True
        Me.colqtd_receber.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_receber.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_receber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_receber.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_receber.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_receber.Caption = "Qtd. a Receber"
        Me.colqtd_receber.DisplayFormat.FormatString = "n0"
        Me.colqtd_receber.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_receber.FieldName = "qtd_receber"
        Me.colqtd_receber.Name = "colqtd_receber"
        Me.colqtd_receber.OptionsColumn.AllowEdit = False
        Me.colqtd_receber.OptionsColumn.AllowFocus = False
        Me.colqtd_receber.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_receber", "{0:n0}")})
        Me.colqtd_receber.Visible = True
        Me.colqtd_receber.VisibleIndex = 7
        '
        'colvendas_receber
        '
        Me.colvendas_receber.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendas_receber.AppearanceCell.Options.UseFont = True
        Me.colvendas_receber.AppearanceCell.Options.UseTextOptions = True
        Me.colvendas_receber.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvendas_receber.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendas_receber.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendas_receber.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvendas_receber.AppearanceHeader.Options.UseFont = True
        Me.colvendas_receber.AppearanceHeader.Options.UseForeColor = True
        Me.colvendas_receber.AppearanceHeader.Options.UseTextOptions = True
        Me.colvendas_receber.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvendas_receber.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendas_receber.Caption = "Valor Vendas a Receber"
        Me.colvendas_receber.DisplayFormat.FormatString = "n2"
        Me.colvendas_receber.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvendas_receber.FieldName = "vendas_receber"
        Me.colvendas_receber.Name = "colvendas_receber"
        Me.colvendas_receber.OptionsColumn.AllowEdit = False
        Me.colvendas_receber.OptionsColumn.AllowFocus = False
        Me.colvendas_receber.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vendas_receber", "{0:n2}")})
        Me.colvendas_receber.Visible = True
        Me.colvendas_receber.VisibleIndex = 8
        '
        'colcusto_receber
        '
        Me.colcusto_receber.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_receber.AppearanceCell.Options.UseFont = True
        Me.colcusto_receber.AppearanceCell.Options.UseTextOptions = True
        Me.colcusto_receber.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_receber.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_receber.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_receber.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcusto_receber.AppearanceHeader.Options.UseFont = True
        Me.colcusto_receber.AppearanceHeader.Options.UseForeColor = True
        Me.colcusto_receber.AppearanceHeader.Options.UseTextOptions = True
        Me.colcusto_receber.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_receber.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_receber.Caption = "Valor Custo a Receber"
        Me.colcusto_receber.DisplayFormat.FormatString = "n2"
        Me.colcusto_receber.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcusto_receber.FieldName = "custo_receber"
        Me.colcusto_receber.Name = "colcusto_receber"
        Me.colcusto_receber.OptionsColumn.AllowEdit = False
        Me.colcusto_receber.OptionsColumn.AllowFocus = False
        Me.colcusto_receber.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custo_receber", "{0:n2}")})
        Me.colcusto_receber.Visible = True
        Me.colcusto_receber.VisibleIndex = 9
        '
        'colqtd_atrasado
        '
        Me.colqtd_atrasado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_atrasado.AppearanceCell.Options.UseFont = True
        Me.colqtd_atrasado.AppearanceCell.Options.UseTextOptions = True
        Me.colqtd_atrasado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_atrasado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_atrasado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_atrasado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtd_atrasado.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colqtd_atrasado.AppearanceHeader.Options.UseFont = True
        Me.colqtd_atrasado.AppearanceHeader.Options.UseForeColor = True
        Me.colqtd_atrasado.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtd_atrasado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtd_atrasado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtd_atrasado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtd_atrasado.Caption = "Qtd. Atrasado"
        Me.colqtd_atrasado.DisplayFormat.FormatString = "n0"
        Me.colqtd_atrasado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtd_atrasado.FieldName = "qtd_atrasado"
        Me.colqtd_atrasado.Name = "colqtd_atrasado"
        Me.colqtd_atrasado.OptionsColumn.AllowEdit = False
        Me.colqtd_atrasado.OptionsColumn.AllowFocus = False
        Me.colqtd_atrasado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_atrasado", "{0:n0}")})
        Me.colqtd_atrasado.Visible = True
        Me.colqtd_atrasado.VisibleIndex = 10
        '
        'colvendas_atrasado
        '
        Me.colvendas_atrasado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendas_atrasado.AppearanceCell.Options.UseFont = True
        Me.colvendas_atrasado.AppearanceCell.Options.UseTextOptions = True
        Me.colvendas_atrasado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvendas_atrasado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendas_atrasado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvendas_atrasado.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colvendas_atrasado.AppearanceHeader.Options.UseFont = True
        Me.colvendas_atrasado.AppearanceHeader.Options.UseForeColor = True
        Me.colvendas_atrasado.AppearanceHeader.Options.UseTextOptions = True
        Me.colvendas_atrasado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvendas_atrasado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvendas_atrasado.Caption = "Valor Vendas Atrasado"
        Me.colvendas_atrasado.DisplayFormat.FormatString = "n2"
        Me.colvendas_atrasado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvendas_atrasado.FieldName = "vendas_atrasado"
        Me.colvendas_atrasado.Name = "colvendas_atrasado"
        Me.colvendas_atrasado.OptionsColumn.AllowEdit = False
        Me.colvendas_atrasado.OptionsColumn.AllowFocus = False
        Me.colvendas_atrasado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vendas_atrasado", "{0:n2}")})
        Me.colvendas_atrasado.Visible = True
        Me.colvendas_atrasado.VisibleIndex = 11
        '
        'colcusto_atrasado
        '
        Me.colcusto_atrasado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_atrasado.AppearanceCell.Options.UseFont = True
        Me.colcusto_atrasado.AppearanceCell.Options.UseTextOptions = True
        Me.colcusto_atrasado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_atrasado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_atrasado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcusto_atrasado.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.colcusto_atrasado.AppearanceHeader.Options.UseFont = True
        Me.colcusto_atrasado.AppearanceHeader.Options.UseForeColor = True
        Me.colcusto_atrasado.AppearanceHeader.Options.UseTextOptions = True
        Me.colcusto_atrasado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcusto_atrasado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcusto_atrasado.Caption = "Valor Custo Atrasado"
        Me.colcusto_atrasado.DisplayFormat.FormatString = "n2"
        Me.colcusto_atrasado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcusto_atrasado.FieldName = "custo_atrasado"
        Me.colcusto_atrasado.Name = "colcusto_atrasado"
        Me.colcusto_atrasado.OptionsColumn.AllowEdit = False
        Me.colcusto_atrasado.OptionsColumn.AllowFocus = False
        Me.colcusto_atrasado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custo_atrasado", "{0:n2}")})
        Me.colcusto_atrasado.Visible = True
        Me.colcusto_atrasado.VisibleIndex = 12
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Qtd. Compras"
        Me.GridColumn1.DisplayFormat.FormatString = "n0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "qtd_compras"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_compras", "{0:n0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 13
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Valor Vendas Compras"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "vendas_compras"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vendas_compras", "{0:n2}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 14
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Valor Custo Compras"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "custo_compras"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custo_compras", "{0:n2}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 15
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Qtd. Recebido"
        Me.GridColumn4.DisplayFormat.FormatString = "n0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "qtd_recebido"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtd_recebido", "{0:n0}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 16
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Valor Vendas Recebido"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "vendas_recebido"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vendas_recebido", "{0:n2}")})
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 17
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.ForeColor = System.Drawing.Color.Navy
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Valor Custo Recebido"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "custo_recebido"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "custo_recebido", "{0:n2}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 18
        '
        'frmCR_EstoqueVendaPedido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCR_EstoqueVendaPedido"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Estoque/Vendas/Recebimento"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        Me.scroll1.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.fraRecebido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRecebido.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.dtRecebido2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRecebido2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.dtRecebido1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRecebido1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rRecebido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.fraCompras, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCompras.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.dtCompras2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompras2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.dtCompras1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompras1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rCompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.fraAtradado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtradado.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.dtAtrasado2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAtrasado2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.dtAtrasado1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAtrasado1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rAtrasado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.fraReceber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraReceber.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.dtReceber2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReceber2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.dtReceber1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReceber1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rReceber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraVendas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVendas.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.dtVenda2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVenda2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.dtVenda1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVenda1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rVendas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPreco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPreco.ResumeLayout(False)
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValor.ResumeLayout(False)
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.calMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.calMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rPreco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraModelo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraModelo.ResumeLayout(False)
        CType(Me.optModelo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.cmbSubCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubcategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsProduto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rSubCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmbGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rGenero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.cmbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstoquevaloresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
