Partial Class frmConfiguraAutomatizacao
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguraAutomatizacao))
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
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MpautolojaatendeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMPAuto = New LordaNor.dsMPAuto()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfantasia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.MpautolojatransfereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraComputador = New DevExpress.XtraEditors.GroupControl()
        Me.cmbComputador = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComputadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLogin = New LordaNor.dsLogin()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.fraDirecionaLojas = New DevExpress.XtraEditors.PanelControl()
        Me.fraTransferencia = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_direcionatransfere = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdTransfereBaixo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTransfereCima = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluiTransfere = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIncluiTransfere = New DevExpress.XtraEditors.SimpleButton()
        Me.fraAtendimento = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.spQtdEmissaoAtende = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_direcionaatende = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAtendeBaixo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAtendeCima = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluiAtendimento = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIncluiAtendimento = New DevExpress.XtraEditors.SimpleButton()
        Me.fraDirecionaPrioridade = New DevExpress.XtraEditors.GroupControl()
        Me.fraPrioridade4 = New DevExpress.XtraEditors.GroupControl()
        Me.spQtdEmissaoPrioridade = New DevExpress.XtraEditors.SpinEdit()
        Me.fraPrioridade3 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_emiteprioridade = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPrioridade2 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_confirmaprioridade = New DevExpress.XtraEditors.RadioGroup()
        Me.fraPrioridade1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLojaPrioridade = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_prioridade = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.fraRecusas = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_redirecinar_recusas = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_direcionapedido = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSalvar = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.MpcanalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colautorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEsteComputador = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl52 = New DevExpress.XtraEditors.GroupControl()
        Me.optEstoqueAutomatico = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.optcancelamentofullautomatico = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.optauto_fulfillment = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.fraPedidosLojas = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtmsgsmspedidointerno = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.optenviosmspedidointerno = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCanalLojas = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl43 = New DevExpress.XtraEditors.GroupControl()
        Me.spMargemDiferenciadaLojas = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl()
        Me.spMargemPadraoLojas = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optPedidosEntreLojas = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.fraComputadorEstoque = New DevExpress.XtraEditors.GroupControl()
        Me.cmbComputadorEstoque = New DevExpress.XtraEditors.LookUpEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.spdiasbuscacancelamentofull = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpautolojaatendeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpautolojatransfereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraComputador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraComputador.SuspendLayout()
        CType(Me.cmbComputador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraDirecionaLojas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDirecionaLojas.SuspendLayout()
        CType(Me.fraTransferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTransferencia.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.optauto_direcionatransfere.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraAtendimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAtendimento.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.spQtdEmissaoAtende.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.optauto_direcionaatende.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraDirecionaPrioridade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDirecionaPrioridade.SuspendLayout()
        CType(Me.fraPrioridade4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrioridade4.SuspendLayout()
        CType(Me.spQtdEmissaoPrioridade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPrioridade3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrioridade3.SuspendLayout()
        CType(Me.optauto_emiteprioridade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPrioridade2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrioridade2.SuspendLayout()
        CType(Me.optauto_confirmaprioridade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPrioridade1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrioridade1.SuspendLayout()
        CType(Me.cmbLojaPrioridade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.optauto_prioridade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.fraRecusas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRecusas.SuspendLayout()
        CType(Me.optauto_redirecinar_recusas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optauto_direcionapedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpcanalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.optEstoqueAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.optcancelamentofullautomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.optauto_fulfillment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraPedidosLojas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPedidosLojas.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtmsgsmspedidointerno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.optenviosmspedidointerno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbCanalLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl43.SuspendLayout()
        CType(Me.spMargemDiferenciadaLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.spMargemPadraoLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optPedidosEntreLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.fraComputadorEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraComputadorEstoque.SuspendLayout()
        CType(Me.cmbComputadorEstoque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.spdiasbuscacancelamentofull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = Nothing
        Me.GridControl1.DataSource = Me.MpautolojaatendeBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 82)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(502, 430)
        Me.GridControl1.TabIndex = 27
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MpautolojaatendeBindingSource
        '
        Me.MpautolojaatendeBindingSource.DataMember = "mp_autolojaatende"
        Me.MpautolojaatendeBindingSource.DataSource = Me.DsMPAuto
        '
        'DsMPAuto
        '
        Me.DsMPAuto.DataSetName = "dsMPAuto"
        Me.DsMPAuto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.ColumnPanelRowHeight = 45
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfantasia, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 23
        '
        'colfantasia
        '
        Me.colfantasia.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceCell.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfantasia.AppearanceHeader.Options.UseFont = True
        Me.colfantasia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfantasia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfantasia.Caption = "Loja"
        Me.colfantasia.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colfantasia.FieldName = "cod_loja"
        Me.colfantasia.Name = "colfantasia"
        Me.colfantasia.OptionsColumn.AllowEdit = False
        Me.colfantasia.OptionsColumn.AllowFocus = False
        Me.colfantasia.Visible = True
        Me.colfantasia.VisibleIndex = 0
        Me.colfantasia.Width = 214
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Loja", "fantasia", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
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
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Aceite Automático"
        Me.GridColumn2.FieldName = "auto_confirma"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 109
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Emissão NF-e Automático"
        Me.GridColumn3.FieldName = "auto_emitenf"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 103
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = Nothing
        Me.GridControl2.DataSource = Me.MpautolojatransfereBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 82)
        Me.GridControl2.MainView = Me.GridView4
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(475, 430)
        Me.GridControl2.TabIndex = 28
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'MpautolojatransfereBindingSource
        '
        Me.MpautolojatransfereBindingSource.DataMember = "mp_autolojatransfere"
        Me.MpautolojatransfereBindingSource.DataSource = Me.DsMPAuto
        '
        'GridView4
        '
        Me.GridView4.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.ColumnPanelRowHeight = 45
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn1, Me.GridColumn7})
        Me.GridView4.GridControl = Me.GridControl2
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsDetail.EnableMasterViewMode = False
        Me.GridView4.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView4.OptionsView.ShowDetailButtons = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 23
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Loja Origem"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn6.FieldName = "cod_loja"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 169
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Loja Destino"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn1.FieldName = "cod_lojadestino"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 160
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceCell.Options.UseFont = True
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Emissão NF-e Automático"
        Me.GridColumn7.FieldName = "auto_emitenf"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 124
        '
        'fraComputador
        '
        Me.fraComputador.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComputador.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraComputador.AppearanceCaption.Options.UseFont = True
        Me.fraComputador.AppearanceCaption.Options.UseForeColor = True
        Me.fraComputador.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraComputador.Controls.Add(Me.cmbComputador)
        Me.fraComputador.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Este", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraComputador.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraComputador.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraComputador.Location = New System.Drawing.Point(2, 22)
        Me.fraComputador.Name = "fraComputador"
        Me.fraComputador.Size = New System.Drawing.Size(280, 60)
        Me.fraComputador.TabIndex = 7
        Me.fraComputador.Text = "Pedidos de Marketplace"
        '
        'cmbComputador
        '
        Me.cmbComputador.Location = New System.Drawing.Point(5, 27)
        Me.cmbComputador.Name = "cmbComputador"
        Me.cmbComputador.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComputador.Properties.Appearance.Options.UseFont = True
        Me.cmbComputador.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComputador.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbComputador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbComputador.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Computador", 38, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbComputador.Properties.DataSource = Me.ComputadoresBindingSource
        Me.cmbComputador.Properties.DisplayMember = "nome"
        Me.cmbComputador.Properties.DropDownRows = 15
        Me.cmbComputador.Properties.NullText = ""
        Me.cmbComputador.Properties.ValueMember = "codigo"
        Me.cmbComputador.Size = New System.Drawing.Size(269, 26)
        Me.cmbComputador.TabIndex = 5
        '
        'ComputadoresBindingSource
        '
        Me.ComputadoresBindingSource.DataMember = "computadores"
        Me.ComputadoresBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.fraDirecionaLojas)
        Me.GroupControl2.Controls.Add(Me.fraDirecionaPrioridade)
        Me.GroupControl2.Controls.Add(Me.PanelControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(993, 705)
        Me.GroupControl2.TabIndex = 9
        Me.GroupControl2.Text = "Direcionamento de Pedidos"
        '
        'fraDirecionaLojas
        '
        Me.fraDirecionaLojas.Controls.Add(Me.fraTransferencia)
        Me.fraDirecionaLojas.Controls.Add(Me.fraAtendimento)
        Me.fraDirecionaLojas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraDirecionaLojas.Location = New System.Drawing.Point(2, 138)
        Me.fraDirecionaLojas.Name = "fraDirecionaLojas"
        Me.fraDirecionaLojas.Size = New System.Drawing.Size(989, 565)
        Me.fraDirecionaLojas.TabIndex = 12
        '
        'fraTransferencia
        '
        Me.fraTransferencia.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTransferencia.AppearanceCaption.Options.UseFont = True
        Me.fraTransferencia.Controls.Add(Me.GridControl2)
        Me.fraTransferencia.Controls.Add(Me.PanelControl6)
        Me.fraTransferencia.Controls.Add(Me.PanelControl3)
        Me.fraTransferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraTransferencia.Location = New System.Drawing.Point(508, 2)
        Me.fraTransferencia.Name = "fraTransferencia"
        Me.fraTransferencia.Size = New System.Drawing.Size(479, 561)
        Me.fraTransferencia.TabIndex = 1
        Me.fraTransferencia.Text = "Lojas para Transferência"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(475, 60)
        Me.PanelControl6.TabIndex = 32
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.optauto_direcionatransfere)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(471, 56)
        Me.GroupControl6.TabIndex = 31
        Me.GroupControl6.Text = "Forma de Escolha"
        '
        'optauto_direcionatransfere
        '
        Me.optauto_direcionatransfere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_direcionatransfere.Location = New System.Drawing.Point(2, 22)
        Me.optauto_direcionatransfere.Name = "optauto_direcionatransfere"
        Me.optauto_direcionatransfere.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_direcionatransfere.Properties.Appearance.Options.UseFont = True
        Me.optauto_direcionatransfere.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Ordem da Lista"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Maior Estoque"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Rodizio")})
        Me.optauto_direcionatransfere.Size = New System.Drawing.Size(467, 32)
        Me.optauto_direcionatransfere.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdTransfereBaixo)
        Me.PanelControl3.Controls.Add(Me.cmdTransfereCima)
        Me.PanelControl3.Controls.Add(Me.cmdExcluiTransfere)
        Me.PanelControl3.Controls.Add(Me.cmdIncluiTransfere)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 512)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(475, 47)
        Me.PanelControl3.TabIndex = 30
        '
        'cmdTransfereBaixo
        '
        Me.cmdTransfereBaixo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdTransfereBaixo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdTransfereBaixo.ImageOptions.SvgImage = CType(resources.GetObject("cmdTransfereBaixo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTransfereBaixo.Location = New System.Drawing.Point(143, 2)
        Me.cmdTransfereBaixo.Name = "cmdTransfereBaixo"
        Me.cmdTransfereBaixo.Size = New System.Drawing.Size(47, 43)
        Me.cmdTransfereBaixo.TabIndex = 4
        '
        'cmdTransfereCima
        '
        Me.cmdTransfereCima.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdTransfereCima.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdTransfereCima.ImageOptions.SvgImage = CType(resources.GetObject("cmdTransfereCima.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTransfereCima.Location = New System.Drawing.Point(96, 2)
        Me.cmdTransfereCima.Name = "cmdTransfereCima"
        Me.cmdTransfereCima.Size = New System.Drawing.Size(47, 43)
        Me.cmdTransfereCima.TabIndex = 3
        '
        'cmdExcluiTransfere
        '
        Me.cmdExcluiTransfere.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdExcluiTransfere.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluiTransfere.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluiTransfere.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluiTransfere.Location = New System.Drawing.Point(49, 2)
        Me.cmdExcluiTransfere.Name = "cmdExcluiTransfere"
        Me.cmdExcluiTransfere.Size = New System.Drawing.Size(47, 43)
        Me.cmdExcluiTransfere.TabIndex = 2
        '
        'cmdIncluiTransfere
        '
        Me.cmdIncluiTransfere.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdIncluiTransfere.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluiTransfere.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluiTransfere.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluiTransfere.Location = New System.Drawing.Point(2, 2)
        Me.cmdIncluiTransfere.Name = "cmdIncluiTransfere"
        Me.cmdIncluiTransfere.Size = New System.Drawing.Size(47, 43)
        Me.cmdIncluiTransfere.TabIndex = 1
        '
        'fraAtendimento
        '
        Me.fraAtendimento.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAtendimento.AppearanceCaption.Options.UseFont = True
        Me.fraAtendimento.Controls.Add(Me.GridControl1)
        Me.fraAtendimento.Controls.Add(Me.PanelControl5)
        Me.fraAtendimento.Controls.Add(Me.PanelControl2)
        Me.fraAtendimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraAtendimento.Location = New System.Drawing.Point(2, 2)
        Me.fraAtendimento.Name = "fraAtendimento"
        Me.fraAtendimento.Size = New System.Drawing.Size(506, 561)
        Me.fraAtendimento.TabIndex = 0
        Me.fraAtendimento.Text = "Lojas para Atendimento Completo"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl4)
        Me.PanelControl5.Controls.Add(Me.GroupControl5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(502, 60)
        Me.PanelControl5.TabIndex = 30
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.spQtdEmissaoAtende)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(357, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(143, 56)
        Me.GroupControl4.TabIndex = 29
        Me.GroupControl4.Text = "Qtd Mínima na Rede"
        '
        'spQtdEmissaoAtende
        '
        Me.spQtdEmissaoAtende.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtdEmissaoAtende.Location = New System.Drawing.Point(4, 25)
        Me.spQtdEmissaoAtende.Name = "spQtdEmissaoAtende"
        Me.spQtdEmissaoAtende.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spQtdEmissaoAtende.Properties.Appearance.Options.UseFont = True
        Me.spQtdEmissaoAtende.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spQtdEmissaoAtende.Properties.DisplayFormat.FormatString = "n0"
        Me.spQtdEmissaoAtende.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdEmissaoAtende.Properties.EditFormat.FormatString = "n0"
        Me.spQtdEmissaoAtende.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdEmissaoAtende.Properties.MaskSettings.Set("mask", "n0")
        Me.spQtdEmissaoAtende.Properties.MaxLength = 3
        Me.spQtdEmissaoAtende.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spQtdEmissaoAtende.Size = New System.Drawing.Size(134, 26)
        Me.spQtdEmissaoAtende.TabIndex = 6
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.optauto_direcionaatende)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(355, 56)
        Me.GroupControl5.TabIndex = 28
        Me.GroupControl5.Text = "Forma de Escolha"
        '
        'optauto_direcionaatende
        '
        Me.optauto_direcionaatende.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_direcionaatende.Location = New System.Drawing.Point(2, 22)
        Me.optauto_direcionaatende.Name = "optauto_direcionaatende"
        Me.optauto_direcionaatende.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_direcionaatende.Properties.Appearance.Options.UseFont = True
        Me.optauto_direcionaatende.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Ordem da Lista"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Maior Estoque"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Rodizio")})
        Me.optauto_direcionaatende.Size = New System.Drawing.Size(351, 32)
        Me.optauto_direcionaatende.TabIndex = 7
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdAtendeBaixo)
        Me.PanelControl2.Controls.Add(Me.cmdAtendeCima)
        Me.PanelControl2.Controls.Add(Me.cmdExcluiAtendimento)
        Me.PanelControl2.Controls.Add(Me.cmdIncluiAtendimento)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 512)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(502, 47)
        Me.PanelControl2.TabIndex = 29
        '
        'cmdAtendeBaixo
        '
        Me.cmdAtendeBaixo.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAtendeBaixo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAtendeBaixo.ImageOptions.SvgImage = CType(resources.GetObject("cmdAtendeBaixo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAtendeBaixo.Location = New System.Drawing.Point(143, 2)
        Me.cmdAtendeBaixo.Name = "cmdAtendeBaixo"
        Me.cmdAtendeBaixo.Size = New System.Drawing.Size(47, 43)
        Me.cmdAtendeBaixo.TabIndex = 4
        '
        'cmdAtendeCima
        '
        Me.cmdAtendeCima.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAtendeCima.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdAtendeCima.ImageOptions.SvgImage = CType(resources.GetObject("cmdAtendeCima.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAtendeCima.Location = New System.Drawing.Point(96, 2)
        Me.cmdAtendeCima.Name = "cmdAtendeCima"
        Me.cmdAtendeCima.Size = New System.Drawing.Size(47, 43)
        Me.cmdAtendeCima.TabIndex = 3
        '
        'cmdExcluiAtendimento
        '
        Me.cmdExcluiAtendimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdExcluiAtendimento.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluiAtendimento.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluiAtendimento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluiAtendimento.Location = New System.Drawing.Point(49, 2)
        Me.cmdExcluiAtendimento.Name = "cmdExcluiAtendimento"
        Me.cmdExcluiAtendimento.Size = New System.Drawing.Size(47, 43)
        Me.cmdExcluiAtendimento.TabIndex = 2
        '
        'cmdIncluiAtendimento
        '
        Me.cmdIncluiAtendimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdIncluiAtendimento.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluiAtendimento.ImageOptions.SvgImage = CType(resources.GetObject("cmdIncluiAtendimento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdIncluiAtendimento.Location = New System.Drawing.Point(2, 2)
        Me.cmdIncluiAtendimento.Name = "cmdIncluiAtendimento"
        Me.cmdIncluiAtendimento.Size = New System.Drawing.Size(47, 43)
        Me.cmdIncluiAtendimento.TabIndex = 1
        '
        'fraDirecionaPrioridade
        '
        Me.fraDirecionaPrioridade.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDirecionaPrioridade.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDirecionaPrioridade.AppearanceCaption.Options.UseFont = True
        Me.fraDirecionaPrioridade.AppearanceCaption.Options.UseForeColor = True
        Me.fraDirecionaPrioridade.Controls.Add(Me.fraPrioridade4)
        Me.fraDirecionaPrioridade.Controls.Add(Me.fraPrioridade3)
        Me.fraDirecionaPrioridade.Controls.Add(Me.fraPrioridade2)
        Me.fraDirecionaPrioridade.Controls.Add(Me.fraPrioridade1)
        Me.fraDirecionaPrioridade.Controls.Add(Me.GroupControl7)
        Me.fraDirecionaPrioridade.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDirecionaPrioridade.Location = New System.Drawing.Point(2, 60)
        Me.fraDirecionaPrioridade.Name = "fraDirecionaPrioridade"
        Me.fraDirecionaPrioridade.Size = New System.Drawing.Size(989, 78)
        Me.fraDirecionaPrioridade.TabIndex = 11
        Me.fraDirecionaPrioridade.Text = "Loja para Atendimento Prioritário "
        '
        'fraPrioridade4
        '
        Me.fraPrioridade4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrioridade4.AppearanceCaption.Options.UseFont = True
        Me.fraPrioridade4.Controls.Add(Me.spQtdEmissaoPrioridade)
        Me.fraPrioridade4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPrioridade4.Location = New System.Drawing.Point(818, 22)
        Me.fraPrioridade4.Name = "fraPrioridade4"
        Me.fraPrioridade4.Size = New System.Drawing.Size(169, 54)
        Me.fraPrioridade4.TabIndex = 14
        Me.fraPrioridade4.Text = "Qtd Mínima na Rede"
        '
        'spQtdEmissaoPrioridade
        '
        Me.spQtdEmissaoPrioridade.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtdEmissaoPrioridade.Location = New System.Drawing.Point(4, 23)
        Me.spQtdEmissaoPrioridade.Name = "spQtdEmissaoPrioridade"
        Me.spQtdEmissaoPrioridade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spQtdEmissaoPrioridade.Properties.Appearance.Options.UseFont = True
        Me.spQtdEmissaoPrioridade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spQtdEmissaoPrioridade.Properties.DisplayFormat.FormatString = "n0"
        Me.spQtdEmissaoPrioridade.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdEmissaoPrioridade.Properties.EditFormat.FormatString = "n0"
        Me.spQtdEmissaoPrioridade.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spQtdEmissaoPrioridade.Properties.MaskSettings.Set("mask", "n0")
        Me.spQtdEmissaoPrioridade.Properties.MaxLength = 3
        Me.spQtdEmissaoPrioridade.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spQtdEmissaoPrioridade.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spQtdEmissaoPrioridade.Size = New System.Drawing.Size(111, 26)
        Me.spQtdEmissaoPrioridade.TabIndex = 5
        '
        'fraPrioridade3
        '
        Me.fraPrioridade3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrioridade3.AppearanceCaption.Options.UseFont = True
        Me.fraPrioridade3.Controls.Add(Me.optauto_emiteprioridade)
        Me.fraPrioridade3.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPrioridade3.Location = New System.Drawing.Point(653, 22)
        Me.fraPrioridade3.Name = "fraPrioridade3"
        Me.fraPrioridade3.Size = New System.Drawing.Size(165, 54)
        Me.fraPrioridade3.TabIndex = 13
        Me.fraPrioridade3.Text = "Emitir NF-e Automaticamente"
        '
        'optauto_emiteprioridade
        '
        Me.optauto_emiteprioridade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_emiteprioridade.Location = New System.Drawing.Point(2, 22)
        Me.optauto_emiteprioridade.Name = "optauto_emiteprioridade"
        Me.optauto_emiteprioridade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_emiteprioridade.Properties.Appearance.Options.UseFont = True
        Me.optauto_emiteprioridade.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_emiteprioridade.Size = New System.Drawing.Size(161, 30)
        Me.optauto_emiteprioridade.TabIndex = 9
        '
        'fraPrioridade2
        '
        Me.fraPrioridade2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrioridade2.AppearanceCaption.Options.UseFont = True
        Me.fraPrioridade2.Controls.Add(Me.optauto_confirmaprioridade)
        Me.fraPrioridade2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPrioridade2.Location = New System.Drawing.Point(508, 22)
        Me.fraPrioridade2.Name = "fraPrioridade2"
        Me.fraPrioridade2.Size = New System.Drawing.Size(145, 54)
        Me.fraPrioridade2.TabIndex = 12
        Me.fraPrioridade2.Text = "Aceitar Automaticamente"
        '
        'optauto_confirmaprioridade
        '
        Me.optauto_confirmaprioridade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_confirmaprioridade.Location = New System.Drawing.Point(2, 22)
        Me.optauto_confirmaprioridade.Name = "optauto_confirmaprioridade"
        Me.optauto_confirmaprioridade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_confirmaprioridade.Properties.Appearance.Options.UseFont = True
        Me.optauto_confirmaprioridade.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_confirmaprioridade.Size = New System.Drawing.Size(141, 30)
        Me.optauto_confirmaprioridade.TabIndex = 9
        '
        'fraPrioridade1
        '
        Me.fraPrioridade1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrioridade1.AppearanceCaption.Options.UseFont = True
        Me.fraPrioridade1.Controls.Add(Me.cmbLojaPrioridade)
        Me.fraPrioridade1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPrioridade1.Location = New System.Drawing.Point(194, 22)
        Me.fraPrioridade1.Name = "fraPrioridade1"
        Me.fraPrioridade1.Size = New System.Drawing.Size(314, 54)
        Me.fraPrioridade1.TabIndex = 11
        Me.fraPrioridade1.Text = "Loja"
        '
        'cmbLojaPrioridade
        '
        Me.cmbLojaPrioridade.Location = New System.Drawing.Point(5, 24)
        Me.cmbLojaPrioridade.Name = "cmbLojaPrioridade"
        Me.cmbLojaPrioridade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLojaPrioridade.Properties.Appearance.Options.UseFont = True
        Me.cmbLojaPrioridade.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLojaPrioridade.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLojaPrioridade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLojaPrioridade.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 38, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbLojaPrioridade.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLojaPrioridade.Properties.DisplayMember = "fantasia"
        Me.cmbLojaPrioridade.Properties.DropDownRows = 15
        Me.cmbLojaPrioridade.Properties.NullText = ""
        Me.cmbLojaPrioridade.Properties.ValueMember = "codigo"
        Me.cmbLojaPrioridade.Size = New System.Drawing.Size(303, 26)
        Me.cmbLojaPrioridade.TabIndex = 6
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.optauto_prioridade)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(192, 54)
        Me.GroupControl7.TabIndex = 10
        Me.GroupControl7.Text = "Configurado"
        '
        'optauto_prioridade
        '
        Me.optauto_prioridade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_prioridade.Location = New System.Drawing.Point(2, 22)
        Me.optauto_prioridade.Name = "optauto_prioridade"
        Me.optauto_prioridade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_prioridade.Properties.Appearance.Options.UseFont = True
        Me.optauto_prioridade.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_prioridade.Size = New System.Drawing.Size(188, 30)
        Me.optauto_prioridade.TabIndex = 8
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.fraRecusas)
        Me.PanelControl4.Controls.Add(Me.GroupControl3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(989, 58)
        Me.PanelControl4.TabIndex = 10
        '
        'fraRecusas
        '
        Me.fraRecusas.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRecusas.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraRecusas.AppearanceCaption.Options.UseFont = True
        Me.fraRecusas.AppearanceCaption.Options.UseForeColor = True
        Me.fraRecusas.Controls.Add(Me.optauto_redirecinar_recusas)
        Me.fraRecusas.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraRecusas.Location = New System.Drawing.Point(194, 2)
        Me.fraRecusas.Name = "fraRecusas"
        Me.fraRecusas.Size = New System.Drawing.Size(314, 54)
        Me.fraRecusas.TabIndex = 10
        Me.fraRecusas.Text = "Redirecionar Pedidos Recusados pelas Lojas"
        '
        'optauto_redirecinar_recusas
        '
        Me.optauto_redirecinar_recusas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_redirecinar_recusas.Location = New System.Drawing.Point(2, 22)
        Me.optauto_redirecinar_recusas.Name = "optauto_redirecinar_recusas"
        Me.optauto_redirecinar_recusas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_redirecinar_recusas.Properties.Appearance.Options.UseFont = True
        Me.optauto_redirecinar_recusas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_redirecinar_recusas.Size = New System.Drawing.Size(310, 30)
        Me.optauto_redirecinar_recusas.TabIndex = 8
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optauto_direcionapedido)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(192, 54)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "Automatizar"
        '
        'optauto_direcionapedido
        '
        Me.optauto_direcionapedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_direcionapedido.Location = New System.Drawing.Point(2, 22)
        Me.optauto_direcionapedido.Name = "optauto_direcionapedido"
        Me.optauto_direcionapedido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_direcionapedido.Properties.Appearance.Options.UseFont = True
        Me.optauto_direcionapedido.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_direcionapedido.Size = New System.Drawing.Size(188, 30)
        Me.optauto_direcionapedido.TabIndex = 8
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navSalvar})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 103
        Me.NavBarControl1.Size = New System.Drawing.Size(103, 745)
        Me.NavBarControl1.TabIndex = 10
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Home"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSalvar), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navSalvar
        '
        Me.navSalvar.Appearance.Options.UseTextOptions = True
        Me.navSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSalvar.Caption = "Salvar"
        Me.navSalvar.ImageOptions.SvgImage = CType(resources.GetObject("navSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSalvar.Name = "navSalvar"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(103, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(995, 745)
        Me.XtraTabControl1.TabIndex = 11
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(993, 705)
        Me.XtraTabPage1.Text = "Direcionamento de Pedidos"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(993, 705)
        Me.XtraTabPage2.Text = "Confirmação de Dados"
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = Nothing
        Me.GridControl3.DataSource = Me.MpcanalBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView2
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(404, 705)
        Me.GridControl3.TabIndex = 28
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'MpcanalBindingSource
        '
        Me.MpcanalBindingSource.DataMember = "mp_canal"
        Me.MpcanalBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.ColumnPanelRowHeight = 45
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5})
        Me.GridView2.GridControl = Me.GridControl3
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.EnableMasterViewMode = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 23
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Canal de Vendas"
        Me.GridColumn4.FieldName = "descricao"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 214
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Confirma Automático"
        Me.GridColumn5.FieldName = "auto_confirmadados"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 109
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(993, 705)
        Me.XtraTabPage3.Text = "Outras Opções"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl12.Controls.Add(Me.GridControl4)
        Me.GroupControl12.Controls.Add(Me.GroupControl13)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(568, 0)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(425, 705)
        Me.GroupControl12.TabIndex = 13
        Me.GroupControl12.Text = "Computadores para Aviso de Atualização de Estoque"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.ComputadoresBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 22)
        Me.GridControl4.MainView = Me.GridView3
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(421, 623)
        Me.GridControl4.TabIndex = 18
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.ColumnPanelRowHeight = 45
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colautorizado})
        Me.GridView3.GridControl = Me.GridControl4
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsDetail.EnableMasterViewMode = False
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        Me.GridView3.OptionsView.ShowDetailButtons = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 27
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceCell.Options.UseTextOptions = True
        Me.colnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.Caption = "Nome do Computador"
        Me.colnome.FieldName = "nome"
        Me.colnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 308
        '
        'colautorizado
        '
        Me.colautorizado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colautorizado.AppearanceCell.Options.UseFont = True
        Me.colautorizado.AppearanceCell.Options.UseTextOptions = True
        Me.colautorizado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colautorizado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colautorizado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colautorizado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colautorizado.AppearanceHeader.Options.UseFont = True
        Me.colautorizado.AppearanceHeader.Options.UseTextOptions = True
        Me.colautorizado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colautorizado.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colautorizado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colautorizado.Caption = "Exibir Mensagem"
        Me.colautorizado.FieldName = "mensagemestoquemp"
        Me.colautorizado.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colautorizado.Name = "colautorizado"
        Me.colautorizado.Visible = True
        Me.colautorizado.VisibleIndex = 1
        Me.colautorizado.Width = 87
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.lblEsteComputador)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl13.Location = New System.Drawing.Point(2, 645)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(421, 58)
        Me.GroupControl13.TabIndex = 19
        Me.GroupControl13.Text = "Nome deste Computador"
        '
        'lblEsteComputador
        '
        Me.lblEsteComputador.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsteComputador.Appearance.Options.UseFont = True
        Me.lblEsteComputador.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEsteComputador.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEsteComputador.Location = New System.Drawing.Point(2, 22)
        Me.lblEsteComputador.Name = "lblEsteComputador"
        Me.lblEsteComputador.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblEsteComputador.Size = New System.Drawing.Size(417, 34)
        Me.lblEsteComputador.TabIndex = 0
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl52)
        Me.PanelControl9.Controls.Add(Me.PanelControl7)
        Me.PanelControl9.Controls.Add(Me.GroupControl10)
        Me.PanelControl9.Controls.Add(Me.GroupControl1)
        Me.PanelControl9.Controls.Add(Me.GroupControl11)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(568, 705)
        Me.PanelControl9.TabIndex = 12
        '
        'GroupControl52
        '
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl52.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl52.Controls.Add(Me.optEstoqueAutomatico)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl52.Location = New System.Drawing.Point(2, 520)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(564, 60)
        Me.GroupControl52.TabIndex = 8
        Me.GroupControl52.Text = "Atualização Automatica de Estoque"
        '
        'optEstoqueAutomatico
        '
        Me.optEstoqueAutomatico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEstoqueAutomatico.Location = New System.Drawing.Point(2, 22)
        Me.optEstoqueAutomatico.Name = "optEstoqueAutomatico"
        Me.optEstoqueAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEstoqueAutomatico.Properties.Appearance.Options.UseFont = True
        Me.optEstoqueAutomatico.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ativo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Inativo")})
        Me.optEstoqueAutomatico.Size = New System.Drawing.Size(560, 36)
        Me.optEstoqueAutomatico.TabIndex = 4
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl16.Controls.Add(Me.optcancelamentofullautomatico)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(372, 60)
        Me.GroupControl16.TabIndex = 10
        Me.GroupControl16.Text = "Automatizar CANCELAMENTO de Pedidos Fulfillment"
        '
        'optcancelamentofullautomatico
        '
        Me.optcancelamentofullautomatico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optcancelamentofullautomatico.Location = New System.Drawing.Point(2, 22)
        Me.optcancelamentofullautomatico.Name = "optcancelamentofullautomatico"
        Me.optcancelamentofullautomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcancelamentofullautomatico.Properties.Appearance.Options.UseFont = True
        Me.optcancelamentofullautomatico.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optcancelamentofullautomatico.Size = New System.Drawing.Size(368, 36)
        Me.optcancelamentofullautomatico.TabIndex = 4
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl10.Controls.Add(Me.optauto_fulfillment)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(2, 396)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(564, 60)
        Me.GroupControl10.TabIndex = 8
        Me.GroupControl10.Text = "Automatizar PROCESSAMENTO de Pedidos Fulfillment"
        '
        'optauto_fulfillment
        '
        Me.optauto_fulfillment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optauto_fulfillment.Location = New System.Drawing.Point(2, 22)
        Me.optauto_fulfillment.Name = "optauto_fulfillment"
        Me.optauto_fulfillment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optauto_fulfillment.Properties.Appearance.Options.UseFont = True
        Me.optauto_fulfillment.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optauto_fulfillment.Size = New System.Drawing.Size(560, 36)
        Me.optauto_fulfillment.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl1.Controls.Add(Me.fraPedidosLojas)
        Me.GroupControl1.Controls.Add(Me.GroupControl8)
        Me.GroupControl1.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 86)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(564, 310)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Pedidos Entre Lojas"
        '
        'fraPedidosLojas
        '
        Me.fraPedidosLojas.Controls.Add(Me.GroupControl15)
        Me.fraPedidosLojas.Controls.Add(Me.GroupControl14)
        Me.fraPedidosLojas.Controls.Add(Me.PanelControl1)
        Me.fraPedidosLojas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPedidosLojas.Location = New System.Drawing.Point(2, 78)
        Me.fraPedidosLojas.Name = "fraPedidosLojas"
        Me.fraPedidosLojas.Size = New System.Drawing.Size(560, 194)
        Me.fraPedidosLojas.TabIndex = 10
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.Controls.Add(Me.txtmsgsmspedidointerno)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl15.Location = New System.Drawing.Point(2, 123)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(556, 68)
        Me.GroupControl15.TabIndex = 13
        Me.GroupControl15.Text = "Mensagem (Será adicionado o código de rastreamento no final da mensagem)"
        '
        'txtmsgsmspedidointerno
        '
        Me.txtmsgsmspedidointerno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtmsgsmspedidointerno.EditValue = ""
        Me.txtmsgsmspedidointerno.Location = New System.Drawing.Point(2, 22)
        Me.txtmsgsmspedidointerno.Name = "txtmsgsmspedidointerno"
        Me.txtmsgsmspedidointerno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsgsmspedidointerno.Properties.Appearance.Options.UseFont = True
        Me.txtmsgsmspedidointerno.Size = New System.Drawing.Size(552, 44)
        Me.txtmsgsmspedidointerno.TabIndex = 0
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.Controls.Add(Me.optenviosmspedidointerno)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl14.Location = New System.Drawing.Point(2, 67)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(556, 56)
        Me.GroupControl14.TabIndex = 12
        Me.GroupControl14.Text = "Enviar SMS ao Cliente quando pedido for Enviado"
        '
        'optenviosmspedidointerno
        '
        Me.optenviosmspedidointerno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optenviosmspedidointerno.Location = New System.Drawing.Point(2, 22)
        Me.optenviosmspedidointerno.Name = "optenviosmspedidointerno"
        Me.optenviosmspedidointerno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optenviosmspedidointerno.Properties.Appearance.Options.UseFont = True
        Me.optenviosmspedidointerno.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optenviosmspedidointerno.Size = New System.Drawing.Size(552, 32)
        Me.optenviosmspedidointerno.TabIndex = 8
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl43)
        Me.PanelControl1.Controls.Add(Me.GroupControl33)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(556, 65)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl9.Controls.Add(Me.cmbCanalLojas)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(280, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(274, 61)
        Me.GroupControl9.TabIndex = 14
        Me.GroupControl9.Text = "Canal de Vendas"
        '
        'cmbCanalLojas
        '
        Me.cmbCanalLojas.Location = New System.Drawing.Point(6, 27)
        Me.cmbCanalLojas.Name = "cmbCanalLojas"
        Me.cmbCanalLojas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCanalLojas.Properties.Appearance.Options.UseFont = True
        Me.cmbCanalLojas.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCanalLojas.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCanalLojas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCanalLojas.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Canal de Vendas", 38, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCanalLojas.Properties.DataSource = Me.MpcanalBindingSource
        Me.cmbCanalLojas.Properties.DisplayMember = "descricao"
        Me.cmbCanalLojas.Properties.DropDownRows = 15
        Me.cmbCanalLojas.Properties.NullText = ""
        Me.cmbCanalLojas.Properties.ValueMember = "codigo"
        Me.cmbCanalLojas.Size = New System.Drawing.Size(267, 26)
        Me.cmbCanalLojas.TabIndex = 7
        '
        'GroupControl43
        '
        Me.GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl43.AppearanceCaption.Options.UseFont = True
        Me.GroupControl43.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl43.Controls.Add(Me.spMargemDiferenciadaLojas)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl43.Location = New System.Drawing.Point(141, 2)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(139, 61)
        Me.GroupControl43.TabIndex = 13
        Me.GroupControl43.Text = "Margem Loja Virtual"
        '
        'spMargemDiferenciadaLojas
        '
        Me.spMargemDiferenciadaLojas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMargemDiferenciadaLojas.Location = New System.Drawing.Point(6, 27)
        Me.spMargemDiferenciadaLojas.Name = "spMargemDiferenciadaLojas"
        Me.spMargemDiferenciadaLojas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMargemDiferenciadaLojas.Properties.Appearance.Options.UseFont = True
        Me.spMargemDiferenciadaLojas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMargemDiferenciadaLojas.Properties.DisplayFormat.FormatString = "n0"
        Me.spMargemDiferenciadaLojas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemDiferenciadaLojas.Properties.EditFormat.FormatString = "n0"
        Me.spMargemDiferenciadaLojas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemDiferenciadaLojas.Properties.MaskSettings.Set("mask", "n0")
        Me.spMargemDiferenciadaLojas.Properties.MaxLength = 2
        Me.spMargemDiferenciadaLojas.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMargemDiferenciadaLojas.Size = New System.Drawing.Size(127, 26)
        Me.spMargemDiferenciadaLojas.TabIndex = 1
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl33.Controls.Add(Me.spMargemPadraoLojas)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(139, 61)
        Me.GroupControl33.TabIndex = 12
        Me.GroupControl33.Text = "Margem Segurança"
        '
        'spMargemPadraoLojas
        '
        Me.spMargemPadraoLojas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMargemPadraoLojas.Location = New System.Drawing.Point(6, 27)
        Me.spMargemPadraoLojas.Name = "spMargemPadraoLojas"
        Me.spMargemPadraoLojas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMargemPadraoLojas.Properties.Appearance.Options.UseFont = True
        Me.spMargemPadraoLojas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMargemPadraoLojas.Properties.DisplayFormat.FormatString = "n0"
        Me.spMargemPadraoLojas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemPadraoLojas.Properties.EditFormat.FormatString = "n0"
        Me.spMargemPadraoLojas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemPadraoLojas.Properties.MaskSettings.Set("mask", "n0")
        Me.spMargemPadraoLojas.Properties.MaxLength = 2
        Me.spMargemPadraoLojas.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMargemPadraoLojas.Size = New System.Drawing.Size(128, 26)
        Me.spMargemPadraoLojas.TabIndex = 1
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.optPedidosEntreLojas)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(560, 56)
        Me.GroupControl8.TabIndex = 11
        Me.GroupControl8.Text = "Permitir"
        '
        'optPedidosEntreLojas
        '
        Me.optPedidosEntreLojas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPedidosEntreLojas.Location = New System.Drawing.Point(2, 22)
        Me.optPedidosEntreLojas.Name = "optPedidosEntreLojas"
        Me.optPedidosEntreLojas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPedidosEntreLojas.Properties.Appearance.Options.UseFont = True
        Me.optPedidosEntreLojas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optPedidosEntreLojas.Size = New System.Drawing.Size(556, 32)
        Me.optPedidosEntreLojas.TabIndex = 8
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl11.Controls.Add(Me.fraComputadorEstoque)
        Me.GroupControl11.Controls.Add(Me.fraComputador)
        Me.GroupControl11.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(564, 84)
        Me.GroupControl11.TabIndex = 9
        Me.GroupControl11.Text = "Computadores para Sincronização Automática"
        '
        'fraComputadorEstoque
        '
        Me.fraComputadorEstoque.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComputadorEstoque.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraComputadorEstoque.AppearanceCaption.Options.UseFont = True
        Me.fraComputadorEstoque.AppearanceCaption.Options.UseForeColor = True
        Me.fraComputadorEstoque.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraComputadorEstoque.Controls.Add(Me.cmbComputadorEstoque)
        Me.fraComputadorEstoque.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Este", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraComputadorEstoque.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraComputadorEstoque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraComputadorEstoque.Location = New System.Drawing.Point(282, 22)
        Me.fraComputadorEstoque.Name = "fraComputadorEstoque"
        Me.fraComputadorEstoque.Size = New System.Drawing.Size(280, 60)
        Me.fraComputadorEstoque.TabIndex = 8
        Me.fraComputadorEstoque.Text = "Estoque"
        '
        'cmbComputadorEstoque
        '
        Me.cmbComputadorEstoque.Location = New System.Drawing.Point(6, 27)
        Me.cmbComputadorEstoque.Name = "cmbComputadorEstoque"
        Me.cmbComputadorEstoque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComputadorEstoque.Properties.Appearance.Options.UseFont = True
        Me.cmbComputadorEstoque.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComputadorEstoque.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbComputadorEstoque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbComputadorEstoque.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Computador", 38, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbComputadorEstoque.Properties.DataSource = Me.ComputadoresBindingSource
        Me.cmbComputadorEstoque.Properties.DisplayMember = "nome"
        Me.cmbComputadorEstoque.Properties.DropDownRows = 15
        Me.cmbComputadorEstoque.Properties.NullText = ""
        Me.cmbComputadorEstoque.Properties.ValueMember = "codigo"
        Me.cmbComputadorEstoque.Size = New System.Drawing.Size(269, 26)
        Me.cmbComputadorEstoque.TabIndex = 5
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl16)
        Me.PanelControl7.Controls.Add(Me.GroupControl17)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 456)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(564, 64)
        Me.PanelControl7.TabIndex = 11
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl17.Controls.Add(Me.spdiasbuscacancelamentofull)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl17.Location = New System.Drawing.Point(374, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(188, 60)
        Me.GroupControl17.TabIndex = 11
        Me.GroupControl17.Text = "Pedidos dos Últimos ""n"" dias"
        '
        'spdiasbuscacancelamentofull
        '
        Me.spdiasbuscacancelamentofull.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spdiasbuscacancelamentofull.Location = New System.Drawing.Point(6, 27)
        Me.spdiasbuscacancelamentofull.Name = "spdiasbuscacancelamentofull"
        Me.spdiasbuscacancelamentofull.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spdiasbuscacancelamentofull.Properties.Appearance.Options.UseFont = True
        Me.spdiasbuscacancelamentofull.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spdiasbuscacancelamentofull.Properties.DisplayFormat.FormatString = "n0"
        Me.spdiasbuscacancelamentofull.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spdiasbuscacancelamentofull.Properties.EditFormat.FormatString = "n0"
        Me.spdiasbuscacancelamentofull.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spdiasbuscacancelamentofull.Properties.MaskSettings.Set("mask", "n0")
        Me.spdiasbuscacancelamentofull.Properties.MaxLength = 2
        Me.spdiasbuscacancelamentofull.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spdiasbuscacancelamentofull.Size = New System.Drawing.Size(177, 26)
        Me.spdiasbuscacancelamentofull.TabIndex = 2
        '
        'frmConfiguraAutomatizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 745)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmConfiguraAutomatizacao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configuração de Marketplace Avançado"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpautolojaatendeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpautolojatransfereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraComputador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraComputador.ResumeLayout(False)
        CType(Me.cmbComputador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraDirecionaLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDirecionaLojas.ResumeLayout(False)
        CType(Me.fraTransferencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTransferencia.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.optauto_direcionatransfere.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraAtendimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAtendimento.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.spQtdEmissaoAtende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.optauto_direcionaatende.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraDirecionaPrioridade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDirecionaPrioridade.ResumeLayout(False)
        CType(Me.fraPrioridade4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrioridade4.ResumeLayout(False)
        CType(Me.spQtdEmissaoPrioridade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPrioridade3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrioridade3.ResumeLayout(False)
        CType(Me.optauto_emiteprioridade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPrioridade2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrioridade2.ResumeLayout(False)
        CType(Me.optauto_confirmaprioridade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPrioridade1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrioridade1.ResumeLayout(False)
        CType(Me.cmbLojaPrioridade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.optauto_prioridade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.fraRecusas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRecusas.ResumeLayout(False)
        CType(Me.optauto_redirecinar_recusas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optauto_direcionapedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpcanalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.optEstoqueAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.optcancelamentofullautomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.optauto_fulfillment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraPedidosLojas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPedidosLojas.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtmsgsmspedidointerno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.optenviosmspedidointerno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbCanalLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.spMargemDiferenciadaLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.spMargemPadraoLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optPedidosEntreLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.fraComputadorEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraComputadorEstoque.ResumeLayout(False)
        CType(Me.cmbComputadorEstoque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.spdiasbuscacancelamentofull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
