Partial Class frmCredContratosCliente
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredContratosCliente))
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colconteudo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorcorrigido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AnalisecamposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.tabContratos = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.CredparcelaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediarioImp = New LordaNor.dsCrediarioImp()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarcar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescrparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtvencimento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CredstatusparcelaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldtpagamento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldiasatraso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AuxprotestoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.CredparcelaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ChamadosclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldatacadastro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatacontato = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesfonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodtipofone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraCampos3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraFoneCom = New DevExpress.XtraEditors.GroupControl()
        Me.lblCom = New DevExpress.XtraEditors.LabelControl()
        Me.fraFoneRes = New DevExpress.XtraEditors.GroupControl()
        Me.lblRes = New DevExpress.XtraEditors.LabelControl()
        Me.fraCelular = New DevExpress.XtraEditors.GroupControl()
        Me.lblCel = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtBaseCalculo = New DevExpress.XtraEditors.DateEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdDetalhes = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVerCompras = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTEF = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVendaSemPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdHistorico = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdContratos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAutorizacoes = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdTroco = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdCopiaPedidoLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProcedimento = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAvisosLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdImprimirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirPedidoFotos = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimirListagem = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProdutosEtiquetas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdFornecedor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAtualizarValorRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDigital = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFazerAcordo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdExcluir = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdOcorrencias = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCorrigirCPF = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDetalhes2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBarItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdLiberarLimite = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBarItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRetirarTac = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdProtesto = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarCheque = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdImprimir2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlteraVencimento = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdBarItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdBaixarParcela = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirParcela = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdVoltarPendente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEfetivar = New DevExpress.XtraBars.BarButtonItem()
        Me.ribLoja = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribRetaguarda = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.cmdAlterarParcela = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnalisecamposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabContratos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabContratos.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredparcelaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediarioImp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredstatusparcelaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuxprotestoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredparcelaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChamadosclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesfonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCampos3.SuspendLayout()
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneCom.SuspendLayout()
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFoneRes.SuspendLayout()
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCelular.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtBaseCalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBaseCalculo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GridColumn1.Caption = "COR"
        Me.GridColumn1.FieldName = "aprovado"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Width = 20
        '
        'colconteudo
        '
        Me.colconteudo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colconteudo.AppearanceCell.Options.UseFont = True
        Me.colconteudo.AppearanceCell.Options.UseTextOptions = True
        Me.colconteudo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colconteudo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colconteudo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colconteudo.Caption = "Conteúdo"
        Me.colconteudo.FieldName = "conteudo"
        Me.colconteudo.Name = "colconteudo"
        Me.colconteudo.OptionsColumn.AllowEdit = False
        Me.colconteudo.OptionsColumn.AllowFocus = False
        Me.colconteudo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colconteudo.OptionsFilter.AllowAutoFilter = False
        Me.colconteudo.OptionsFilter.AllowFilter = False
        Me.colconteudo.Visible = True
        Me.colconteudo.VisibleIndex = 1
        Me.colconteudo.Width = 120
        '
        'colvalorcorrigido
        '
        Me.colvalorcorrigido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceCell.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcorrigido.AppearanceHeader.Options.UseFont = True
        Me.colvalorcorrigido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcorrigido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcorrigido.Caption = "Valor Corrigido"
        Me.colvalorcorrigido.DisplayFormat.FormatString = "n2"
        Me.colvalorcorrigido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorcorrigido.FieldName = "valorcorrigido"
        Me.colvalorcorrigido.Name = "colvalorcorrigido"
        Me.colvalorcorrigido.OptionsColumn.AllowEdit = False
        Me.colvalorcorrigido.OptionsColumn.AllowFocus = False
        Me.colvalorcorrigido.OptionsColumn.AllowMove = False
        Me.colvalorcorrigido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorcorrigido.OptionsFilter.AllowAutoFilter = False
        Me.colvalorcorrigido.OptionsFilter.AllowFilter = False
        Me.colvalorcorrigido.Visible = True
        Me.colvalorcorrigido.VisibleIndex = 7
        Me.colvalorcorrigido.Width = 106
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn9.AppearanceCell.Options.UseFont = True
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn9.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn9.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn9.Caption = "Valor Corrigido"
        Me.GridColumn9.DisplayFormat.FormatString = "n2"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "valorcorrigido"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.OptionsColumn.AllowMove = False
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 106
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 84)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(234, 448)
        Me.GroupControl1.TabIndex = 33
        Me.GroupControl1.Text = "Resumo"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AnalisecamposBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 33)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(230, 413)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AnalisecamposBindingSource
        '
        Me.AnalisecamposBindingSource.DataMember = "analise_campos"
        Me.AnalisecamposBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colconteudo, Me.GridColumn1})
        GridFormatRule2.Column = Me.GridColumn1
        GridFormatRule2.ColumnApplyTo = Me.colconteudo
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule2.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 35
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 180
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'tabContratos
        '
        Me.tabContratos.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabContratos.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.tabContratos.AppearancePage.Header.Options.UseFont = True
        Me.tabContratos.AppearancePage.Header.Options.UseForeColor = True
        Me.tabContratos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabContratos.Location = New System.Drawing.Point(0, 127)
        Me.tabContratos.Name = "tabContratos"
        Me.tabContratos.SelectedTabPage = Me.XtraTabPage1
        Me.tabContratos.Size = New System.Drawing.Size(746, 534)
        Me.tabContratos.TabIndex = 34
        Me.tabContratos.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(744, 494)
        Me.XtraTabPage1.Text = "Abertos"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CredparcelaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(744, 494)
        Me.GridControl2.TabIndex = 65
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'CredparcelaBindingSource
        '
        Me.CredparcelaBindingSource.DataMember = "cred_parcela"
        Me.CredparcelaBindingSource.DataSource = Me.DsCrediarioImp
        '
        'DsCrediarioImp
        '
        Me.DsCrediarioImp.DataSetName = "dsCrediarioImp"
        Me.DsCrediarioImp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarcar, Me.coldescrparcela, Me.coldtvencimento, Me.colvalor, Me.GridColumn12, Me.colcodstatus, Me.coldtpagamento, Me.coldiasatraso, Me.colvalorcorrigido, Me.GridColumn10, Me.GridColumn13, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        GridFormatRule1.Column = Me.colvalorcorrigido
        GridFormatRule1.ColumnApplyTo = Me.colvalorcorrigido
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression1.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression1.Expression = "[diasatraso] > 0 And [codstatus] = 1"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.GroupRowHeight = 30
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", Me.colvalor, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn12", Me.GridColumn12, "{0:n2}")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colmarcar, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colmarcar
        '
        Me.colmarcar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceCell.Options.UseFont = True
        Me.colmarcar.AppearanceCell.Options.UseTextOptions = True
        Me.colmarcar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarcar.AppearanceHeader.Options.UseFont = True
        Me.colmarcar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarcar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarcar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarcar.Caption = "Contrato"
        Me.colmarcar.FieldName = "ncontrato"
        Me.colmarcar.Name = "colmarcar"
        Me.colmarcar.OptionsColumn.AllowEdit = False
        Me.colmarcar.OptionsColumn.AllowFocus = False
        Me.colmarcar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colmarcar.OptionsFilter.AllowAutoFilter = False
        Me.colmarcar.OptionsFilter.AllowFilter = False
        Me.colmarcar.Visible = True
        Me.colmarcar.VisibleIndex = 0
        Me.colmarcar.Width = 74
        '
        'coldescrparcela
        '
        Me.coldescrparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceCell.Options.UseFont = True
        Me.coldescrparcela.AppearanceCell.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescrparcela.AppearanceHeader.Options.UseFont = True
        Me.coldescrparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescrparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescrparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescrparcela.Caption = "Parcela"
        Me.coldescrparcela.FieldName = "descrparcela"
        Me.coldescrparcela.Name = "coldescrparcela"
        Me.coldescrparcela.OptionsColumn.AllowEdit = False
        Me.coldescrparcela.OptionsColumn.AllowFocus = False
        Me.coldescrparcela.OptionsColumn.AllowMove = False
        Me.coldescrparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescrparcela.OptionsFilter.AllowAutoFilter = False
        Me.coldescrparcela.OptionsFilter.AllowFilter = False
        Me.coldescrparcela.Visible = True
        Me.coldescrparcela.VisibleIndex = 0
        Me.coldescrparcela.Width = 96
        '
        'coldtvencimento
        '
        Me.coldtvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceCell.Options.UseFont = True
        Me.coldtvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtvencimento.AppearanceHeader.Options.UseFont = True
        Me.coldtvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvencimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvencimento.Caption = "Vencimento"
        Me.coldtvencimento.DisplayFormat.FormatString = "d"
        Me.coldtvencimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtvencimento.FieldName = "dtvencimento"
        Me.coldtvencimento.Name = "coldtvencimento"
        Me.coldtvencimento.OptionsColumn.AllowEdit = False
        Me.coldtvencimento.OptionsColumn.AllowFocus = False
        Me.coldtvencimento.OptionsColumn.AllowMove = False
        Me.coldtvencimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvencimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtvencimento.OptionsFilter.AllowFilter = False
        Me.coldtvencimento.Visible = True
        Me.coldtvencimento.VisibleIndex = 1
        Me.coldtvencimento.Width = 81
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceCell.Options.UseFont = True
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.OptionsColumn.AllowMove = False
        Me.colvalor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsFilter.AllowAutoFilter = False
        Me.colvalor.OptionsFilter.AllowFilter = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 2
        Me.colvalor.Width = 78
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn12.AppearanceHeader.Options.UseFont = True
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn12.Caption = "Valor Aberto"
        Me.GridColumn12.DisplayFormat.FormatString = "n2"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "GridColumn12"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn12.OptionsFilter.AllowFilter = False
        Me.GridColumn12.UnboundExpression = "Iif([codstatus] = 1, [valor], 0)"
        Me.GridColumn12.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        '
        'colcodstatus
        '
        Me.colcodstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceCell.Options.UseFont = True
        Me.colcodstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceHeader.Options.UseFont = True
        Me.colcodstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.Caption = "Status"
        Me.colcodstatus.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodstatus.FieldName = "codstatus"
        Me.colcodstatus.Name = "colcodstatus"
        Me.colcodstatus.OptionsColumn.AllowEdit = False
        Me.colcodstatus.OptionsColumn.AllowFocus = False
        Me.colcodstatus.OptionsColumn.AllowMove = False
        Me.colcodstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodstatus.OptionsFilter.AllowAutoFilter = False
        Me.colcodstatus.OptionsFilter.AllowFilter = False
        Me.colcodstatus.Visible = True
        Me.colcodstatus.VisibleIndex = 4
        Me.colcodstatus.Width = 79
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.CredstatusparcelaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'CredstatusparcelaBindingSource
        '
        Me.CredstatusparcelaBindingSource.DataMember = "cred_statusparcela"
        Me.CredstatusparcelaBindingSource.DataSource = Me.DsCrediario
        '
        'coldtpagamento
        '
        Me.coldtpagamento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtpagamento.AppearanceCell.Options.UseFont = True
        Me.coldtpagamento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagamento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtpagamento.AppearanceHeader.Options.UseFont = True
        Me.coldtpagamento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtpagamento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagamento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagamento.Caption = "Data Pagamento"
        Me.coldtpagamento.DisplayFormat.FormatString = "d"
        Me.coldtpagamento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtpagamento.FieldName = "dtpagamento"
        Me.coldtpagamento.Name = "coldtpagamento"
        Me.coldtpagamento.OptionsColumn.AllowEdit = False
        Me.coldtpagamento.OptionsColumn.AllowFocus = False
        Me.coldtpagamento.OptionsColumn.AllowMove = False
        Me.coldtpagamento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtpagamento.OptionsFilter.AllowAutoFilter = False
        Me.coldtpagamento.OptionsFilter.AllowFilter = False
        Me.coldtpagamento.Visible = True
        Me.coldtpagamento.VisibleIndex = 5
        Me.coldtpagamento.Width = 87
        '
        'coldiasatraso
        '
        Me.coldiasatraso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceCell.Options.UseFont = True
        Me.coldiasatraso.AppearanceCell.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldiasatraso.AppearanceHeader.Options.UseFont = True
        Me.coldiasatraso.AppearanceHeader.Options.UseTextOptions = True
        Me.coldiasatraso.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldiasatraso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldiasatraso.Caption = "Dias de Atraso"
        Me.coldiasatraso.DisplayFormat.FormatString = "n0"
        Me.coldiasatraso.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldiasatraso.FieldName = "diasatraso"
        Me.coldiasatraso.Name = "coldiasatraso"
        Me.coldiasatraso.OptionsColumn.AllowEdit = False
        Me.coldiasatraso.OptionsColumn.AllowFocus = False
        Me.coldiasatraso.OptionsColumn.AllowMove = False
        Me.coldiasatraso.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldiasatraso.OptionsFilter.AllowAutoFilter = False
        Me.coldiasatraso.OptionsFilter.AllowFilter = False
        Me.coldiasatraso.Visible = True
        Me.coldiasatraso.VisibleIndex = 6
        Me.coldiasatraso.Width = 89
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn10.Caption = "Valor Pago"
        Me.GridColumn10.DisplayFormat.FormatString = "n2"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "vlpago"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 8
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn13.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn13.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn13.Caption = "Nº do Cheque"
        Me.GridColumn13.FieldName = "ndoc"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn16.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceHeader.Options.UseFont = True
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn16.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn16.Caption = "Protesto"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn16.FieldName = "protesto"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Protesto", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.AuxprotestoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'AuxprotestoBindingSource
        '
        Me.AuxprotestoBindingSource.DataMember = "auxprotesto"
        Me.AuxprotestoBindingSource.DataSource = Me.DsCrediarioImp
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn17.Caption = "Valor Negociado"
        Me.GridColumn17.FieldName = "valorprotesto"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 10
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn18.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn18.AppearanceHeader.Options.UseFont = True
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn18.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn18.Caption = "Dt. Emissão"
        Me.GridColumn18.DisplayFormat.FormatString = "d"
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn18.FieldName = "dtemissao"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(744, 494)
        Me.XtraTabPage2.Text = "Liquidados"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CredparcelaBindingSource1
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(744, 494)
        Me.GridControl3.TabIndex = 66
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'CredparcelaBindingSource1
        '
        Me.CredparcelaBindingSource1.DataMember = "cred_parcela"
        Me.CredparcelaBindingSource1.DataSource = Me.DsCrediarioImp
        '
        'GridView3
        '
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView3.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseFont = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.ColumnPanelRowHeight = 40
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn11, Me.GridColumn14, Me.GridColumn19})
        GridFormatRule3.Column = Me.GridColumn9
        GridFormatRule3.ColumnApplyTo = Me.GridColumn9
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleExpression2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleExpression2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleExpression2.Appearance.Options.HighPriority = True
        FormatConditionRuleExpression2.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression2.Appearance.Options.UseForeColor = True
        FormatConditionRuleExpression2.Expression = "[diasatraso] > 0 And [codstatus] = 1"
        GridFormatRule3.Rule = FormatConditionRuleExpression2
        Me.GridView3.FormatRules.Add(GridFormatRule3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupCount = 1
        Me.GridView3.GroupRowHeight = 30
        Me.GridView3.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", Me.GridColumn5, "{0:n2}")})
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowAutoFilterRow = True
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Contrato"
        Me.GridColumn2.FieldName = "ncontrato"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 74
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Parcela"
        Me.GridColumn3.FieldName = "descrparcela"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowMove = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 96
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.GridColumn4.Caption = "Vencimento"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "dtvencimento"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowMove = False
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 81
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Valor"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "valor"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsColumn.AllowMove = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 78
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Status"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn6.FieldName = "codstatus"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsColumn.AllowMove = False
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 79
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.CredstatusparcelaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceCell.Options.UseFont = True
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Data Pagamento"
        Me.GridColumn7.DisplayFormat.FormatString = "d"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "dtpagamento"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsColumn.AllowMove = False
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 87
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceCell.Options.UseFont = True
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.Caption = "Dias de Atraso"
        Me.GridColumn8.DisplayFormat.FormatString = "n0"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "diasatraso"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsColumn.AllowMove = False
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn8.OptionsFilter.AllowFilter = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 89
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn11.Caption = "Valor Pago"
        Me.GridColumn11.DisplayFormat.FormatString = "n2"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "vlpago"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn14.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn14.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn14.Caption = "Nº do Cheque"
        Me.GridColumn14.FieldName = "ndoc"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowFocus = False
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn19.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn19.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn19.AppearanceHeader.Options.UseFont = True
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn19.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn19.Caption = "Dt. Emissão"
        Me.GridColumn19.DisplayFormat.FormatString = "d"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn19.FieldName = "dtemissao"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(744, 494)
        Me.XtraTabPage3.Text = "Contato Cliente"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl4.Controls.Add(Me.GridControl5)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 230)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(744, 264)
        Me.GroupControl4.TabIndex = 36
        Me.GroupControl4.Text = "Ocorrências"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ChamadosclienteBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(2, 33)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.GridControl5.Size = New System.Drawing.Size(740, 229)
        Me.GridControl5.TabIndex = 29
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ChamadosclienteBindingSource
        '
        Me.ChamadosclienteBindingSource.DataMember = "chamados_cliente"
        Me.ChamadosclienteBindingSource.DataSource = Me.DsCrediario
        '
        'GridView5
        '
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView5.Appearance.GroupRow.Options.UseFont = True
        Me.GridView5.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView5.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView5.ColumnPanelRowHeight = 40
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldatacadastro, Me.coldatacontato, Me.GridColumn15})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.GroupRowHeight = 28
        Me.GridView5.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vloriginal", Nothing, "{0:n2}")})
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsCustomization.AllowRowSizing = True
        Me.GridView5.OptionsDetail.EnableMasterViewMode = False
        Me.GridView5.OptionsSelection.MultiSelect = True
        Me.GridView5.OptionsView.RowAutoHeight = True
        Me.GridView5.OptionsView.ShowDetailButtons = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 25
        '
        'coldatacadastro
        '
        Me.coldatacadastro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacadastro.AppearanceCell.Options.UseFont = True
        Me.coldatacadastro.AppearanceCell.Options.UseTextOptions = True
        Me.coldatacadastro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacadastro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacadastro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacadastro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacadastro.AppearanceHeader.Options.UseFont = True
        Me.coldatacadastro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatacadastro.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacadastro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacadastro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacadastro.Caption = "Data de Cadastro"
        Me.coldatacadastro.DisplayFormat.FormatString = "d"
        Me.coldatacadastro.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldatacadastro.FieldName = "datacadastro"
        Me.coldatacadastro.Name = "coldatacadastro"
        Me.coldatacadastro.OptionsColumn.AllowEdit = False
        Me.coldatacadastro.OptionsColumn.AllowFocus = False
        Me.coldatacadastro.Visible = True
        Me.coldatacadastro.VisibleIndex = 0
        Me.coldatacadastro.Width = 64
        '
        'coldatacontato
        '
        Me.coldatacontato.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacontato.AppearanceCell.Options.UseFont = True
        Me.coldatacontato.AppearanceCell.Options.UseTextOptions = True
        Me.coldatacontato.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacontato.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacontato.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacontato.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldatacontato.AppearanceHeader.Options.UseFont = True
        Me.coldatacontato.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatacontato.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatacontato.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldatacontato.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldatacontato.Caption = "Data de Contato"
        Me.coldatacontato.DisplayFormat.FormatString = "d"
        Me.coldatacontato.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldatacontato.FieldName = "datacontato"
        Me.coldatacontato.Name = "coldatacontato"
        Me.coldatacontato.OptionsColumn.AllowEdit = False
        Me.coldatacontato.OptionsColumn.AllowFocus = False
        Me.coldatacontato.Visible = True
        Me.coldatacontato.VisibleIndex = 1
        Me.coldatacontato.Width = 72
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn15.AppearanceCell.Options.UseFont = True
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn15.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn15.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn15.Caption = "Ocorrência"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn15.FieldName = "descricao"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowFocus = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn15.Width = 431
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl3.Controls.Add(Me.GridControl4)
        Me.GroupControl3.Controls.Add(Me.fraCampos3)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(744, 230)
        Me.GroupControl3.TabIndex = 35
        Me.GroupControl3.Text = "Telefones"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.ClientesfonesBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 87)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(740, 141)
        Me.GridControl4.TabIndex = 12
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'ClientesfonesBindingSource
        '
        Me.ClientesfonesBindingSource.DataMember = "clientes_fones1"
        Me.ClientesfonesBindingSource.DataSource = Me.DsCrediario
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 30
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodtipofone, Me.colfone, Me.colobs})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colcodtipofone
        '
        Me.colcodtipofone.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodtipofone.AppearanceCell.Options.UseFont = True
        Me.colcodtipofone.AppearanceCell.Options.UseTextOptions = True
        Me.colcodtipofone.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipofone.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipofone.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colcodtipofone.AppearanceHeader.Options.UseFont = True
        Me.colcodtipofone.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodtipofone.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodtipofone.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodtipofone.Caption = "Tipo"
        Me.colcodtipofone.FieldName = "tipo"
        Me.colcodtipofone.Name = "colcodtipofone"
        Me.colcodtipofone.OptionsColumn.AllowEdit = False
        Me.colcodtipofone.OptionsColumn.AllowFocus = False
        Me.colcodtipofone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodtipofone.OptionsFilter.AllowAutoFilter = False
        Me.colcodtipofone.OptionsFilter.AllowFilter = False
        Me.colcodtipofone.Visible = True
        Me.colcodtipofone.VisibleIndex = 0
        Me.colcodtipofone.Width = 146
        '
        'colfone
        '
        Me.colfone.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfone.AppearanceCell.Options.UseFont = True
        Me.colfone.AppearanceCell.Options.UseTextOptions = True
        Me.colfone.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfone.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfone.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colfone.AppearanceHeader.Options.UseFont = True
        Me.colfone.AppearanceHeader.Options.UseTextOptions = True
        Me.colfone.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfone.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfone.Caption = "Número"
        Me.colfone.FieldName = "fone"
        Me.colfone.Name = "colfone"
        Me.colfone.OptionsColumn.AllowEdit = False
        Me.colfone.OptionsColumn.AllowFocus = False
        Me.colfone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfone.OptionsFilter.AllowAutoFilter = False
        Me.colfone.OptionsFilter.AllowFilter = False
        Me.colfone.Visible = True
        Me.colfone.VisibleIndex = 1
        Me.colfone.Width = 260
        '
        'colobs
        '
        Me.colobs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colobs.AppearanceCell.Options.UseFont = True
        Me.colobs.AppearanceCell.Options.UseTextOptions = True
        Me.colobs.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.colobs.AppearanceHeader.Options.UseFont = True
        Me.colobs.AppearanceHeader.Options.UseTextOptions = True
        Me.colobs.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colobs.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.OptionsColumn.AllowFocus = False
        Me.colobs.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colobs.OptionsFilter.AllowAutoFilter = False
        Me.colobs.OptionsFilter.AllowFilter = False
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.colobs.Width = 456
        '
        'fraCampos3
        '
        Me.fraCampos3.Controls.Add(Me.fraFoneCom)
        Me.fraCampos3.Controls.Add(Me.fraFoneRes)
        Me.fraCampos3.Controls.Add(Me.fraCelular)
        Me.fraCampos3.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos3.Location = New System.Drawing.Point(2, 33)
        Me.fraCampos3.Name = "fraCampos3"
        Me.fraCampos3.Size = New System.Drawing.Size(740, 54)
        Me.fraCampos3.TabIndex = 13
        '
        'fraFoneCom
        '
        Me.fraFoneCom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneCom.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFoneCom.AppearanceCaption.Options.UseFont = True
        Me.fraFoneCom.AppearanceCaption.Options.UseForeColor = True
        Me.fraFoneCom.Controls.Add(Me.lblCom)
        Me.fraFoneCom.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneCom.Location = New System.Drawing.Point(332, 2)
        Me.fraFoneCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneCom.Name = "fraFoneCom"
        Me.fraFoneCom.Size = New System.Drawing.Size(165, 50)
        Me.fraFoneCom.TabIndex = 2
        Me.fraFoneCom.Text = "Fone Comercial"
        '
        'lblCom
        '
        Me.lblCom.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCom.Appearance.Options.UseFont = True
        Me.lblCom.Appearance.Options.UseTextOptions = True
        Me.lblCom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCom.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCom.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCom.Location = New System.Drawing.Point(2, 22)
        Me.lblCom.Name = "lblCom"
        Me.lblCom.Size = New System.Drawing.Size(161, 26)
        Me.lblCom.TabIndex = 1
        '
        'fraFoneRes
        '
        Me.fraFoneRes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneRes.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFoneRes.AppearanceCaption.Options.UseFont = True
        Me.fraFoneRes.AppearanceCaption.Options.UseForeColor = True
        Me.fraFoneRes.Controls.Add(Me.lblRes)
        Me.fraFoneRes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneRes.Location = New System.Drawing.Point(167, 2)
        Me.fraFoneRes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneRes.Name = "fraFoneRes"
        Me.fraFoneRes.Size = New System.Drawing.Size(165, 50)
        Me.fraFoneRes.TabIndex = 1
        Me.fraFoneRes.Text = "Fone Residencial"
        '
        'lblRes
        '
        Me.lblRes.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRes.Appearance.Options.UseFont = True
        Me.lblRes.Appearance.Options.UseTextOptions = True
        Me.lblRes.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblRes.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblRes.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRes.Location = New System.Drawing.Point(2, 22)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(161, 26)
        Me.lblRes.TabIndex = 1
        '
        'fraCelular
        '
        Me.fraCelular.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCelular.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCelular.AppearanceCaption.Options.UseFont = True
        Me.fraCelular.AppearanceCaption.Options.UseForeColor = True
        Me.fraCelular.Controls.Add(Me.lblCel)
        Me.fraCelular.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCelular.Location = New System.Drawing.Point(2, 2)
        Me.fraCelular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCelular.Name = "fraCelular"
        Me.fraCelular.Size = New System.Drawing.Size(165, 50)
        Me.fraCelular.TabIndex = 0
        Me.fraCelular.Text = "Celular"
        '
        'lblCel
        '
        Me.lblCel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCel.Appearance.Options.UseFont = True
        Me.lblCel.Appearance.Options.UseTextOptions = True
        Me.lblCel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCel.Location = New System.Drawing.Point(2, 22)
        Me.lblCel.Name = "lblCel"
        Me.lblCel.Size = New System.Drawing.Size(161, 26)
        Me.lblCel.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(136, 37)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(93, 40)
        Me.SimpleButton1.TabIndex = 66
        Me.SimpleButton1.Text = "Atualizar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(746, 127)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(238, 534)
        Me.PanelControl1.TabIndex = 36
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.dtBaseCalculo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(234, 82)
        Me.GroupControl2.TabIndex = 34
        Me.GroupControl2.Text = "Data Base de Cálculo"
        '
        'dtBaseCalculo
        '
        Me.dtBaseCalculo.EditValue = Nothing
        Me.dtBaseCalculo.EnterMoveNextControl = True
        Me.dtBaseCalculo.Location = New System.Drawing.Point(7, 42)
        Me.dtBaseCalculo.Name = "dtBaseCalculo"
        Me.dtBaseCalculo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBaseCalculo.Properties.Appearance.Options.UseFont = True
        Me.dtBaseCalculo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtBaseCalculo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBaseCalculo.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtBaseCalculo.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtBaseCalculo.Size = New System.Drawing.Size(123, 32)
        Me.dtBaseCalculo.TabIndex = 7
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdDetalhes, Me.cmdVerCompras, Me.cmdImprimir, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdContratos, Me.cmdAutorizacoes, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdFornecedor, Me.cmdAtualizarValorRecebido, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvaLayout1, Me.cmdExcluiLayout1, Me.cmdSair1, Me.cmdDigital, Me.cmdFazerAcordo, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem13, Me.BarSubItem5, Me.cmdExcluir, Me.cmdCorrigirCPF, Me.cmdOcorrencias, Me.cmdDetalhes2, Me.cmdBarItem5, Me.cmdLiberarLimite, Me.cmdBarItem7, Me.cmdRetirarTac, Me.BarSubItem6, Me.cmdSalvaLayout2, Me.cmdExcluiLayout2, Me.cmdSair2, Me.cmdProtesto, Me.cmdAlterarCheque, Me.cmdImprimir2, Me.cmdAlteraVencimento, Me.BarSubItem7, Me.cmdBarItem6, Me.cmdBaixarParcela, Me.cmdAbrirParcela, Me.cmdVoltarPendente, Me.cmdEfetivar, Me.cmdAlterarParcela})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 76
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribLoja, Me.ribRetaguarda})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(984, 127)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "Vendedor"
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.BarEditItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Cliente"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarEditItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'cmdDetalhes
        '
        Me.cmdDetalhes.Caption = "Detalhes"
        Me.cmdDetalhes.Id = 3
        Me.cmdDetalhes.ImageOptions.SvgImage = CType(resources.GetObject("cmdDetalhes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDetalhes.Name = "cmdDetalhes"
        Me.cmdDetalhes.Tag = "550100010"
        '
        'cmdVerCompras
        '
        Me.cmdVerCompras.Caption = "Ver Compra"
        Me.cmdVerCompras.Id = 4
        Me.cmdVerCompras.ImageOptions.SvgImage = CType(resources.GetObject("cmdVerCompras.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVerCompras.Name = "cmdVerCompras"
        Me.cmdVerCompras.Tag = "550100020"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Caption = "Impressão"
        Me.cmdImprimir.Id = 5
        Me.cmdImprimir.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdImprimir.Tag = "550100025"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 6
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'cmdTEF
        '
        Me.cmdTEF.Caption = "TEF"
        Me.cmdTEF.Id = 7
        Me.cmdTEF.ImageOptions.SvgImage = CType(resources.GetObject("cmdTEF.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTEF.Name = "cmdTEF"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Correções"
        Me.BarSubItem1.Id = 8
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Limpar Desconto"
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Alterar Valor"
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Zerar Valor"
        Me.BarButtonItem8.Id = 11
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Trocar Vendedor"
        Me.BarButtonItem9.Id = 12
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Fotos"
        Me.BarButtonItem10.Id = 13
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Brinde"
        Me.BarButtonItem11.Id = 14
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'cmdSair
        '
        Me.cmdSair.Caption = "Cancelar"
        Me.cmdSair.Id = 15
        Me.cmdSair.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVendaSemPedido
        '
        Me.cmdVendaSemPedido.Caption = "Venda sem Pedido"
        Me.cmdVendaSemPedido.Id = 17
        Me.cmdVendaSemPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendaSemPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendaSemPedido.Name = "cmdVendaSemPedido"
        Me.cmdVendaSemPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Caption = "Excluir Cliente"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdContratos
        '
        Me.cmdContratos.Caption = "Contratos do Cliente"
        Me.cmdContratos.Id = 19
        Me.cmdContratos.ImageOptions.SvgImage = CType(resources.GetObject("cmdContratos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdContratos.Name = "cmdContratos"
        Me.cmdContratos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdContratos.Tag = "550100040"
        '
        'cmdAutorizacoes
        '
        Me.cmdAutorizacoes.Caption = "Simular e Contratar"
        Me.cmdAutorizacoes.Id = 20
        Me.cmdAutorizacoes.ImageOptions.SvgImage = CType(resources.GetObject("cmdAutorizacoes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAutorizacoes.Name = "cmdAutorizacoes"
        Me.cmdAutorizacoes.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdAutorizacoes.Tag = "550100050"
        '
        'cmdTroco
        '
        Me.cmdTroco.Caption = "Troco"
        Me.cmdTroco.Id = 21
        Me.cmdTroco.ImageOptions.SvgImage = CType(resources.GetObject("cmdTroco.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdTroco.Name = "cmdTroco"
        Me.cmdTroco.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Opções Loja"
        Me.BarSubItem2.Id = 22
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCopiaPedidoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProcedimento), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAvisosLoja)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdCopiaPedidoLoja
        '
        Me.cmdCopiaPedidoLoja.Caption = "Cópia Pedido para Loja"
        Me.cmdCopiaPedidoLoja.Id = 23
        Me.cmdCopiaPedidoLoja.Name = "cmdCopiaPedidoLoja"
        Me.cmdCopiaPedidoLoja.Tag = "100100025"
        '
        'cmdProcedimento
        '
        Me.cmdProcedimento.Caption = "Procedimento Loja"
        Me.cmdProcedimento.Id = 24
        Me.cmdProcedimento.Name = "cmdProcedimento"
        Me.cmdProcedimento.Tag = "100100030"
        '
        'cmdAvisosLoja
        '
        Me.cmdAvisosLoja.Caption = "Avisos para Loja"
        Me.cmdAvisosLoja.Id = 25
        Me.cmdAvisosLoja.Name = "cmdAvisosLoja"
        Me.cmdAvisosLoja.Tag = "100100065"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Impressão"
        Me.BarSubItem3.Id = 26
        Me.BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirPedidoFotos), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdImprimirListagem), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdProdutosEtiquetas)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimirPedido
        '
        Me.cmdImprimirPedido.Caption = "Imprimir Pedido"
        Me.cmdImprimirPedido.Id = 27
        Me.cmdImprimirPedido.Name = "cmdImprimirPedido"
        Me.cmdImprimirPedido.Tag = "100100050"
        '
        'cmdImprimirPedidoFotos
        '
        Me.cmdImprimirPedidoFotos.Caption = "Imprimir Pedido/Fotos"
        Me.cmdImprimirPedidoFotos.Id = 29
        Me.cmdImprimirPedidoFotos.Name = "cmdImprimirPedidoFotos"
        Me.cmdImprimirPedidoFotos.Tag = "100100140"
        '
        'cmdImprimirListagem
        '
        Me.cmdImprimirListagem.Caption = "Imprimir Listagem"
        Me.cmdImprimirListagem.Id = 30
        Me.cmdImprimirListagem.Name = "cmdImprimirListagem"
        '
        'cmdProdutosEtiquetas
        '
        Me.cmdProdutosEtiquetas.Caption = "Listagem para Fornecedor"
        Me.cmdProdutosEtiquetas.Id = 31
        Me.cmdProdutosEtiquetas.Name = "cmdProdutosEtiquetas"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Id = 28
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Atualizar Recebido/Receber"
        Me.BarButtonItem16.Id = 32
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdFornecedor), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAtualizarValorRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCancelarPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluirPedido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdReceber), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdStatusRecebido), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAbrirPedido)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdFornecedor
        '
        Me.cmdFornecedor.Caption = "Cadastro do Fornecedor"
        Me.cmdFornecedor.Id = 34
        Me.cmdFornecedor.Name = "cmdFornecedor"
        Me.cmdFornecedor.Tag = "100100060"
        '
        'cmdAtualizarValorRecebido
        '
        Me.cmdAtualizarValorRecebido.Caption = "Atualizar Recebido e à Receber"
        Me.cmdAtualizarValorRecebido.Id = 35
        Me.cmdAtualizarValorRecebido.Name = "cmdAtualizarValorRecebido"
        '
        'cmdCancelarPedido
        '
        Me.cmdCancelarPedido.Caption = "Cancelar Pedido"
        Me.cmdCancelarPedido.Id = 36
        Me.cmdCancelarPedido.Name = "cmdCancelarPedido"
        Me.cmdCancelarPedido.Tag = "100100080"
        '
        'cmdExcluirPedido
        '
        Me.cmdExcluirPedido.Caption = "Excluir Pedido"
        Me.cmdExcluirPedido.Id = 37
        Me.cmdExcluirPedido.Name = "cmdExcluirPedido"
        Me.cmdExcluirPedido.Tag = "100100110"
        '
        'cmdReceber
        '
        Me.cmdReceber.Caption = "Receber Mercadoria"
        Me.cmdReceber.Id = 38
        Me.cmdReceber.Name = "cmdReceber"
        Me.cmdReceber.Tag = "100100120"
        '
        'cmdStatusRecebido
        '
        Me.cmdStatusRecebido.Caption = "Alterar Status para RECEBIDO"
        Me.cmdStatusRecebido.Id = 39
        Me.cmdStatusRecebido.Name = "cmdStatusRecebido"
        Me.cmdStatusRecebido.Tag = "100100130"
        '
        'cmdAbrirPedido
        '
        Me.cmdAbrirPedido.Caption = "Alterar Status para EM ABERTO"
        Me.cmdAbrirPedido.Id = 40
        Me.cmdAbrirPedido.Name = "cmdAbrirPedido"
        Me.cmdAbrirPedido.Tag = "100100150"
        '
        'navLayout
        '
        Me.navLayout.Caption = "Layout"
        Me.navLayout.Id = 41
        Me.navLayout.ImageOptions.SvgImage = CType(resources.GetObject("navLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout1)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout1
        '
        Me.cmdExcluiLayout1.Caption = "Excluir"
        Me.cmdExcluiLayout1.Id = 43
        Me.cmdExcluiLayout1.Name = "cmdExcluiLayout1"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdDigital
        '
        Me.cmdDigital.Caption = "Arquivo Digital"
        Me.cmdDigital.Id = 45
        Me.cmdDigital.ImageOptions.SvgImage = CType(resources.GetObject("cmdDigital.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDigital.Name = "cmdDigital"
        Me.cmdDigital.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdDigital.Tag = "550100060"
        '
        'cmdFazerAcordo
        '
        Me.cmdFazerAcordo.Caption = "Fazer Acordo"
        Me.cmdFazerAcordo.Id = 46
        Me.cmdFazerAcordo.ImageOptions.SvgImage = CType(resources.GetObject("cmdFazerAcordo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFazerAcordo.Name = "cmdFazerAcordo"
        Me.cmdFazerAcordo.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdFazerAcordo.Tag = "550100070"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 47
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 48
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Id = 49
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Outras Opções"
        Me.BarSubItem5.Id = 50
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluir), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdOcorrencias), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdCorrigirCPF)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Caption = "Excluir Cliente"
        Me.cmdExcluir.Id = 51
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Tag = "550100030"
        '
        'cmdOcorrencias
        '
        Me.cmdOcorrencias.Caption = "Ocorrências"
        Me.cmdOcorrencias.Id = 54
        Me.cmdOcorrencias.Name = "cmdOcorrencias"
        Me.cmdOcorrencias.Tag = "550100080"
        '
        'cmdCorrigirCPF
        '
        Me.cmdCorrigirCPF.Caption = "Corrigir CPF"
        Me.cmdCorrigirCPF.Id = 52
        Me.cmdCorrigirCPF.Name = "cmdCorrigirCPF"
        Me.cmdCorrigirCPF.Tag = "550100085"
        '
        'cmdDetalhes2
        '
        Me.cmdDetalhes2.Caption = "Detalhes"
        Me.cmdDetalhes2.Id = 55
        Me.cmdDetalhes2.ImageOptions.SvgImage = CType(resources.GetObject("cmdDetalhes2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDetalhes2.Name = "cmdDetalhes2"
        Me.cmdDetalhes2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdDetalhes2.Tag = "550100090"
        '
        'cmdBarItem5
        '
        Me.cmdBarItem5.Caption = "Cancelar Contrato"
        Me.cmdBarItem5.Id = 56
        Me.cmdBarItem5.ImageOptions.SvgImage = CType(resources.GetObject("cmdBarItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBarItem5.Name = "cmdBarItem5"
        Me.cmdBarItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdBarItem5.Tag = "550100100"
        '
        'cmdLiberarLimite
        '
        Me.cmdLiberarLimite.Caption = "Liberar Limite"
        Me.cmdLiberarLimite.Id = 57
        Me.cmdLiberarLimite.ImageOptions.SvgImage = CType(resources.GetObject("cmdLiberarLimite.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdLiberarLimite.Name = "cmdLiberarLimite"
        Me.cmdLiberarLimite.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdLiberarLimite.Tag = "550100110"
        '
        'cmdBarItem7
        '
        Me.cmdBarItem7.Caption = "Liberar Multa e Juros"
        Me.cmdBarItem7.Id = 58
        Me.cmdBarItem7.ImageOptions.SvgImage = CType(resources.GetObject("cmdBarItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdBarItem7.Name = "cmdBarItem7"
        Me.cmdBarItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdBarItem7.Tag = "550100120"
        '
        'cmdRetirarTac
        '
        Me.cmdRetirarTac.Caption = "Retirar TAC"
        Me.cmdRetirarTac.Id = 59
        Me.cmdRetirarTac.ImageOptions.SvgImage = CType(resources.GetObject("cmdRetirarTac.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRetirarTac.Name = "cmdRetirarTac"
        Me.cmdRetirarTac.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdRetirarTac.Tag = "550100125"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Layout"
        Me.BarSubItem6.Id = 61
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout2), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout2)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaLayout2
        '
        Me.cmdSalvaLayout2.Caption = "Salvar"
        Me.cmdSalvaLayout2.Id = 62
        Me.cmdSalvaLayout2.Name = "cmdSalvaLayout2"
        '
        'cmdExcluiLayout2
        '
        Me.cmdExcluiLayout2.Caption = "Excluir"
        Me.cmdExcluiLayout2.Id = 63
        Me.cmdExcluiLayout2.Name = "cmdExcluiLayout2"
        '
        'cmdSair2
        '
        Me.cmdSair2.Caption = "Sair"
        Me.cmdSair2.Id = 64
        Me.cmdSair2.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair2.Name = "cmdSair2"
        Me.cmdSair2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdProtesto
        '
        Me.cmdProtesto.Caption = "Protesto"
        Me.cmdProtesto.Id = 65
        Me.cmdProtesto.ImageOptions.SvgImage = CType(resources.GetObject("cmdProtesto.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdProtesto.Name = "cmdProtesto"
        Me.cmdProtesto.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdAlterarCheque
        '
        Me.cmdAlterarCheque.Caption = "Alterar Cheque"
        Me.cmdAlterarCheque.Id = 66
        Me.cmdAlterarCheque.ImageOptions.SvgImage = CType(resources.GetObject("cmdAlterarCheque.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAlterarCheque.Name = "cmdAlterarCheque"
        Me.cmdAlterarCheque.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdImprimir2
        '
        Me.cmdImprimir2.Caption = "Impressão"
        Me.cmdImprimir2.Id = 67
        Me.cmdImprimir2.ImageOptions.SvgImage = CType(resources.GetObject("cmdImprimir2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdImprimir2.Name = "cmdImprimir2"
        Me.cmdImprimir2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdAlteraVencimento
        '
        Me.cmdAlteraVencimento.Caption = "Alterar  Vencimento"
        Me.cmdAlteraVencimento.Id = 68
        Me.cmdAlteraVencimento.ImageOptions.SvgImage = CType(resources.GetObject("cmdAlteraVencimento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAlteraVencimento.Name = "cmdAlteraVencimento"
        Me.cmdAlteraVencimento.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Outras Opções"
        Me.BarSubItem7.Id = 69
        Me.BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdBarItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdBaixarParcela), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAbrirParcela), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVoltarPendente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEfetivar), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarParcela)})
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdBarItem6
        '
        Me.cmdBarItem6.Caption = "Excluir Contrato"
        Me.cmdBarItem6.Id = 70
        Me.cmdBarItem6.Name = "cmdBarItem6"
        '
        'cmdBaixarParcela
        '
        Me.cmdBaixarParcela.Caption = "Baixar Parcela"
        Me.cmdBaixarParcela.Id = 71
        Me.cmdBaixarParcela.Name = "cmdBaixarParcela"
        '
        'cmdAbrirParcela
        '
        Me.cmdAbrirParcela.Caption = "Abrir Parcela"
        Me.cmdAbrirParcela.Id = 72
        Me.cmdAbrirParcela.Name = "cmdAbrirParcela"
        '
        'cmdVoltarPendente
        '
        Me.cmdVoltarPendente.Caption = "Voltar para Pendente"
        Me.cmdVoltarPendente.Id = 73
        Me.cmdVoltarPendente.Name = "cmdVoltarPendente"
        '
        'cmdEfetivar
        '
        Me.cmdEfetivar.Caption = "Efetivar"
        Me.cmdEfetivar.Id = 74
        Me.cmdEfetivar.Name = "cmdEfetivar"
        '
        'ribLoja
        '
        Me.ribLoja.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.ribG3})
        Me.ribLoja.Name = "ribLoja"
        Me.ribLoja.Text = "Opções Loja"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDetalhes)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdVerCompras)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdImprimir)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.cmdSair1)
        Me.ribG3.Name = "ribG3"
        '
        'ribRetaguarda
        '
        Me.ribRetaguarda.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.ribRetaguarda.Name = "ribRetaguarda"
        Me.ribRetaguarda.Text = "Opções Retaguarda"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdDetalhes2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdBarItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdLiberarLimite)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdBarItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdRetirarTac)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdProtesto)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdAlteraVencimento)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdAlterarCheque)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.cmdImprimir2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.cmdSair2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'cmdAlterarParcela
        '
        Me.cmdAlterarParcela.Caption = "Alterar Valor da Parcela"
        Me.cmdAlterarParcela.Id = 75
        Me.cmdAlterarParcela.Name = "cmdAlterarParcela"
        '
        'frmCredContratosCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.tabContratos)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCredContratosCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contratos do Cliente"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnalisecamposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabContratos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabContratos.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredparcelaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediarioImp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredstatusparcelaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuxprotestoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredparcelaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChamadosclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesfonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCampos3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCampos3.ResumeLayout(False)
        CType(Me.fraFoneCom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneCom.ResumeLayout(False)
        CType(Me.fraFoneRes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFoneRes.ResumeLayout(False)
        CType(Me.fraCelular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCelular.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.dtBaseCalculo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBaseCalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
