<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_AutoEmissaoNFELote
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_AutoEmissaoNFELote))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MppedidoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_canal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MpcanalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtcompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtintegracao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MpstatuspedidoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colvlsubtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlfrete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvldesconto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvltotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfcpf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.cmdDeclaracao = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdNotaFiscal = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEditarPedido = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdSalvarCopia = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEtiqueta = New DevExpress.XtraBars.BarButtonItem()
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
        Me.cmdEnviadoFinalizado = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdFinalizadoEnviado = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdCancelarPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdReceber = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdStatusRecebido = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAbrirPedido = New DevExpress.XtraBars.BarButtonItem()
        Me.navLayout = New DevExpress.XtraBars.BarSubItem()
        Me.cmdSalvaLayout1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExcluiLayout2 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdSair1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdExportarProdutos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdVerCliente = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMotivo = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdAlterarValor = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDanfeEtiqueta = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEmissaoLote = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.cmdAguardandoLoja = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdEmitirNFe = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdMarcar = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdDesmarcar = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tilPrincipal = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grupoAvancado = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribG3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MppedidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpcanalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpstatuspedidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MppedidoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 127)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemPictureEdit1, Me.RepositoryItemLookUpEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(998, 543)
        Me.GridControl1.TabIndex = 38
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MppedidoBindingSource
        '
        Me.MppedidoBindingSource.DataMember = "mp_pedido"
        Me.MppedidoBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn7, Me.colcod_canal, Me.GridColumn12, Me.coldtcompra, Me.coldtintegracao, Me.colcod_status, Me.colvlsubtotal, Me.colvlfrete, Me.colvldesconto, Me.colvltotal, Me.colfcpf, Me.colfnome, Me.GridColumn2, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn10, Me.GridColumn16, Me.GridColumn17, Me.GridColumn4, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "cod_status", Nothing, "{0:n0}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsDetail.ShowDetailTabs = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 22
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Emitir"
        Me.GridColumn1.FieldName = "emitir"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 36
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
        Me.GridColumn7.Caption = "Nº do Pedido"
        Me.GridColumn7.FieldName = "codigo"
        Me.GridColumn7.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "codigo", "{0}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 51
        '
        'colcod_canal
        '
        Me.colcod_canal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_canal.AppearanceCell.Options.UseFont = True
        Me.colcod_canal.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_canal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_canal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_canal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_canal.AppearanceHeader.Options.UseFont = True
        Me.colcod_canal.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_canal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_canal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_canal.Caption = "Nome do Canal"
        Me.colcod_canal.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcod_canal.FieldName = "cod_canal"
        Me.colcod_canal.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_canal.Name = "colcod_canal"
        Me.colcod_canal.OptionsColumn.AllowEdit = False
        Me.colcod_canal.OptionsColumn.AllowFocus = False
        Me.colcod_canal.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_canal.Visible = True
        Me.colcod_canal.VisibleIndex = 2
        Me.colcod_canal.Width = 81
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Canal", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.MpcanalBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'MpcanalBindingSource
        '
        Me.MpcanalBindingSource.DataMember = "mp_canal"
        Me.MpcanalBindingSource.DataSource = Me.DsMarketplace
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn12.AppearanceCell.Options.UseFont = True
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn12.AppearanceHeader.Options.UseFont = True
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn12.Caption = "Conta no Canal"
        Me.GridColumn12.FieldName = "conta_canal"
        Me.GridColumn12.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 88
        '
        'coldtcompra
        '
        Me.coldtcompra.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcompra.AppearanceCell.Options.UseFont = True
        Me.coldtcompra.AppearanceCell.Options.UseTextOptions = True
        Me.coldtcompra.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcompra.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcompra.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcompra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtcompra.AppearanceHeader.Options.UseFont = True
        Me.coldtcompra.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtcompra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcompra.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcompra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcompra.Caption = "Data da Venda"
        Me.coldtcompra.DisplayFormat.FormatString = "d"
        Me.coldtcompra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtcompra.FieldName = "dtcompra"
        Me.coldtcompra.Name = "coldtcompra"
        Me.coldtcompra.OptionsColumn.AllowEdit = False
        Me.coldtcompra.OptionsColumn.AllowFocus = False
        Me.coldtcompra.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldtcompra.Visible = True
        Me.coldtcompra.VisibleIndex = 4
        Me.coldtcompra.Width = 59
        '
        'coldtintegracao
        '
        Me.coldtintegracao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtintegracao.AppearanceCell.Options.UseFont = True
        Me.coldtintegracao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtintegracao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtintegracao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtintegracao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtintegracao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtintegracao.AppearanceHeader.Options.UseFont = True
        Me.coldtintegracao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtintegracao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtintegracao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtintegracao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtintegracao.Caption = "Data da Integração"
        Me.coldtintegracao.DisplayFormat.FormatString = "d"
        Me.coldtintegracao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtintegracao.FieldName = "dtintegracao"
        Me.coldtintegracao.Name = "coldtintegracao"
        Me.coldtintegracao.OptionsColumn.AllowEdit = False
        Me.coldtintegracao.OptionsColumn.AllowFocus = False
        Me.coldtintegracao.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldtintegracao.Visible = True
        Me.coldtintegracao.VisibleIndex = 5
        Me.coldtintegracao.Width = 62
        '
        'colcod_status
        '
        Me.colcod_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceCell.Options.UseFont = True
        Me.colcod_status.AppearanceCell.Options.UseTextOptions = True
        Me.colcod_status.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcod_status.AppearanceHeader.Options.UseFont = True
        Me.colcod_status.AppearanceHeader.Options.UseTextOptions = True
        Me.colcod_status.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcod_status.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcod_status.Caption = "Status"
        Me.colcod_status.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colcod_status.FieldName = "cod_status"
        Me.colcod_status.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcod_status.Name = "colcod_status"
        Me.colcod_status.OptionsColumn.AllowEdit = False
        Me.colcod_status.OptionsColumn.AllowFocus = False
        Me.colcod_status.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colcod_status.Visible = True
        Me.colcod_status.VisibleIndex = 6
        Me.colcod_status.Width = 80
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.MpstatuspedidoBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'MpstatuspedidoBindingSource
        '
        Me.MpstatuspedidoBindingSource.DataMember = "mp_statuspedido"
        Me.MpstatuspedidoBindingSource.DataSource = Me.DsMarketplace
        '
        'colvlsubtotal
        '
        Me.colvlsubtotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlsubtotal.AppearanceCell.Options.UseFont = True
        Me.colvlsubtotal.AppearanceCell.Options.UseTextOptions = True
        Me.colvlsubtotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlsubtotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlsubtotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlsubtotal.AppearanceHeader.Options.UseFont = True
        Me.colvlsubtotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlsubtotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlsubtotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlsubtotal.Caption = "Sub-Total"
        Me.colvlsubtotal.DisplayFormat.FormatString = "n2"
        Me.colvlsubtotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlsubtotal.FieldName = "vlsubtotal"
        Me.colvlsubtotal.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvlsubtotal.Name = "colvlsubtotal"
        Me.colvlsubtotal.OptionsColumn.AllowEdit = False
        Me.colvlsubtotal.OptionsColumn.AllowFocus = False
        Me.colvlsubtotal.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colvlsubtotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlsubtotal", "{0:n2}")})
        '
        'colvlfrete
        '
        Me.colvlfrete.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlfrete.AppearanceCell.Options.UseFont = True
        Me.colvlfrete.AppearanceCell.Options.UseTextOptions = True
        Me.colvlfrete.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlfrete.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlfrete.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlfrete.AppearanceHeader.Options.UseFont = True
        Me.colvlfrete.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlfrete.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlfrete.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlfrete.Caption = "Valor do Frete"
        Me.colvlfrete.DisplayFormat.FormatString = "n2"
        Me.colvlfrete.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlfrete.FieldName = "vlfrete"
        Me.colvlfrete.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvlfrete.Name = "colvlfrete"
        Me.colvlfrete.OptionsColumn.AllowEdit = False
        Me.colvlfrete.OptionsColumn.AllowFocus = False
        Me.colvlfrete.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colvlfrete.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlfrete", "{0:n2}")})
        '
        'colvldesconto
        '
        Me.colvldesconto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvldesconto.AppearanceCell.Options.UseFont = True
        Me.colvldesconto.AppearanceCell.Options.UseTextOptions = True
        Me.colvldesconto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvldesconto.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvldesconto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvldesconto.AppearanceHeader.Options.UseFont = True
        Me.colvldesconto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvldesconto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvldesconto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvldesconto.Caption = "Valor do Desconto"
        Me.colvldesconto.DisplayFormat.FormatString = "n2"
        Me.colvldesconto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvldesconto.FieldName = "vldesconto"
        Me.colvldesconto.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvldesconto.Name = "colvldesconto"
        Me.colvldesconto.OptionsColumn.AllowEdit = False
        Me.colvldesconto.OptionsColumn.AllowFocus = False
        Me.colvldesconto.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colvldesconto.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vldesconto", "{0:n2}")})
        '
        'colvltotal
        '
        Me.colvltotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceCell.Options.UseFont = True
        Me.colvltotal.AppearanceCell.Options.UseTextOptions = True
        Me.colvltotal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltotal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvltotal.AppearanceHeader.Options.UseFont = True
        Me.colvltotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colvltotal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvltotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvltotal.Caption = "Valor Total"
        Me.colvltotal.DisplayFormat.FormatString = "n2"
        Me.colvltotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvltotal.FieldName = "vltotal"
        Me.colvltotal.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvltotal.Name = "colvltotal"
        Me.colvltotal.OptionsColumn.AllowEdit = False
        Me.colvltotal.OptionsColumn.AllowFocus = False
        Me.colvltotal.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colvltotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vltotal", "{0:n2}")})
        Me.colvltotal.Visible = True
        Me.colvltotal.VisibleIndex = 7
        Me.colvltotal.Width = 60
        '
        'colfcpf
        '
        Me.colfcpf.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfcpf.AppearanceCell.Options.UseFont = True
        Me.colfcpf.AppearanceCell.Options.UseTextOptions = True
        Me.colfcpf.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfcpf.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfcpf.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfcpf.AppearanceHeader.Options.UseFont = True
        Me.colfcpf.AppearanceHeader.Options.UseTextOptions = True
        Me.colfcpf.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfcpf.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfcpf.Caption = "CPF do Cliente"
        Me.colfcpf.FieldName = "fcpf"
        Me.colfcpf.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfcpf.Name = "colfcpf"
        Me.colfcpf.OptionsColumn.AllowEdit = False
        Me.colfcpf.OptionsColumn.AllowFocus = False
        Me.colfcpf.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colfnome
        '
        Me.colfnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfnome.AppearanceCell.Options.UseFont = True
        Me.colfnome.AppearanceCell.Options.UseTextOptions = True
        Me.colfnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfnome.AppearanceHeader.Options.UseFont = True
        Me.colfnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colfnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfnome.Caption = "Nome do Cliente"
        Me.colfnome.FieldName = "fnome"
        Me.colfnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfnome.Name = "colfnome"
        Me.colfnome.OptionsColumn.AllowEdit = False
        Me.colfnome.OptionsColumn.AllowFocus = False
        Me.colfnome.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colfnome.Visible = True
        Me.colfnome.VisibleIndex = 8
        Me.colfnome.Width = 160
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Loja Atendimento"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn2.FieldName = "cod_loja"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn2.Width = 96
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja Atendimento")})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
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
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Pedido Marketplace"
        Me.GridColumn5.FieldName = "original_id"
        Me.GridColumn5.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Loja Destino"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn6.FieldName = "cod_lojadestino"
        Me.GridColumn6.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        Me.GridColumn6.Width = 90
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceCell.Options.UseFont = True
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn8.Caption = "Nota/Declaração"
        Me.GridColumn8.FieldName = "tipofatura"
        Me.GridColumn8.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn10.AppearanceCell.Options.UseFont = True
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn10.Caption = "Venda/Troca"
        Me.GridColumn10.FieldName = "operacao"
        Me.GridColumn10.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceCell.Options.UseFont = True
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn16.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn16.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceHeader.Options.UseFont = True
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn16.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn16.Caption = "Tipo de Entrega"
        Me.GridColumn16.FieldName = "descrtipoentrega"
        Me.GridColumn16.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn17.Caption = "Hora da Integração"
        Me.GridColumn17.FieldName = "horaintegracao"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Emissor"
        Me.GridColumn4.FieldName = "emissorexclusivo"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 10
        Me.GridColumn4.Width = 66
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Mensagem"
        Me.GridColumn3.FieldName = "mensagem"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 11
        Me.GridColumn3.Width = 137
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.NullText = " "
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qtditens", "Qtd. Itens", 51, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit4.DisplayMember = "qtditens"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "cod_pedido"
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarEditItem1, Me.BarEditItem2, Me.cmdDeclaracao, Me.cmdNotaFiscal, Me.cmdEditarPedido, Me.BarButtonItem4, Me.cmdTEF, Me.BarSubItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.cmdSair, Me.cmdVendaSemPedido, Me.cmdHistorico, Me.cmdSalvarCopia, Me.cmdEtiqueta, Me.cmdTroco, Me.BarSubItem2, Me.cmdCopiaPedidoLoja, Me.cmdProcedimento, Me.cmdAvisosLoja, Me.BarSubItem3, Me.cmdImprimirPedido, Me.BarButtonItem12, Me.cmdImprimirPedidoFotos, Me.cmdImprimirListagem, Me.cmdProdutosEtiquetas, Me.BarButtonItem16, Me.BarSubItem4, Me.cmdEnviadoFinalizado, Me.cmdFinalizadoEnviado, Me.cmdCancelarPedido, Me.cmdExcluirPedido, Me.cmdReceber, Me.cmdStatusRecebido, Me.cmdAbrirPedido, Me.navLayout, Me.cmdSalvaLayout1, Me.cmdExcluiLayout2, Me.cmdSair1, Me.cmdExportarProdutos, Me.BarSubItem5, Me.cmdVerCliente, Me.cmdMotivo, Me.cmdAlterarStatus, Me.cmdAlterarValor, Me.cmdDanfeEtiqueta, Me.BarButtonItem1, Me.cmdEmissaoLote, Me.BarSubItem6, Me.cmdAguardandoLoja, Me.cmdEmitirNFe, Me.cmdMarcar, Me.cmdDesmarcar})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 59
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(998, 127)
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
        'cmdDeclaracao
        '
        Me.cmdDeclaracao.Caption = "Declaração de Conteúdo"
        Me.cmdDeclaracao.Id = 3
        Me.cmdDeclaracao.ImageOptions.SvgImage = CType(resources.GetObject("cmdDeclaracao.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDeclaracao.Name = "cmdDeclaracao"
        Me.cmdDeclaracao.Tag = "100130010"
        '
        'cmdNotaFiscal
        '
        Me.cmdNotaFiscal.Caption = "Imprimir NF-e"
        Me.cmdNotaFiscal.Id = 4
        Me.cmdNotaFiscal.ImageOptions.SvgImage = CType(resources.GetObject("cmdNotaFiscal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdNotaFiscal.Name = "cmdNotaFiscal"
        Me.cmdNotaFiscal.Tag = "100130020"
        '
        'cmdEditarPedido
        '
        Me.cmdEditarPedido.Caption = "Visualizar e Imprimir"
        Me.cmdEditarPedido.Id = 5
        Me.cmdEditarPedido.ImageOptions.SvgImage = CType(resources.GetObject("cmdEditarPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEditarPedido.Name = "cmdEditarPedido"
        Me.cmdEditarPedido.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEditarPedido.Tag = "100100020"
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
        Me.cmdHistorico.Caption = "Enviado -> Finalizado"
        Me.cmdHistorico.Id = 18
        Me.cmdHistorico.ImageOptions.SvgImage = CType(resources.GetObject("cmdHistorico.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdHistorico.Tag = "100100040"
        '
        'cmdSalvarCopia
        '
        Me.cmdSalvarCopia.Caption = "Salvar Cópia"
        Me.cmdSalvarCopia.Id = 19
        Me.cmdSalvarCopia.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarCopia.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarCopia.Name = "cmdSalvarCopia"
        Me.cmdSalvarCopia.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdSalvarCopia.Tag = "100100070"
        '
        'cmdEtiqueta
        '
        Me.cmdEtiqueta.Caption = "Etiqueta Postagem"
        Me.cmdEtiqueta.Id = 20
        Me.cmdEtiqueta.ImageOptions.SvgImage = CType(resources.GetObject("cmdEtiqueta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEtiqueta.Name = "cmdEtiqueta"
        Me.cmdEtiqueta.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdEtiqueta.Tag = "100130060"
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
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEnviadoFinalizado), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdFinalizadoEnviado)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdEnviadoFinalizado
        '
        Me.cmdEnviadoFinalizado.Caption = "Enviado -> Finalizado"
        Me.cmdEnviadoFinalizado.Id = 34
        Me.cmdEnviadoFinalizado.Name = "cmdEnviadoFinalizado"
        Me.cmdEnviadoFinalizado.Tag = "100130040"
        '
        'cmdFinalizadoEnviado
        '
        Me.cmdFinalizadoEnviado.Caption = "Finalizado -> Enviado"
        Me.cmdFinalizadoEnviado.Id = 35
        Me.cmdFinalizadoEnviado.Name = "cmdFinalizadoEnviado"
        Me.cmdFinalizadoEnviado.Tag = "100130050"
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
        Me.navLayout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdSalvaLayout1), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdExcluiLayout2)})
        Me.navLayout.Name = "navLayout"
        Me.navLayout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdSalvaLayout1
        '
        Me.cmdSalvaLayout1.Caption = "Salvar"
        Me.cmdSalvaLayout1.Id = 42
        Me.cmdSalvaLayout1.Name = "cmdSalvaLayout1"
        '
        'cmdExcluiLayout2
        '
        Me.cmdExcluiLayout2.Caption = "Excluir"
        Me.cmdExcluiLayout2.Id = 43
        Me.cmdExcluiLayout2.Name = "cmdExcluiLayout2"
        '
        'cmdSair1
        '
        Me.cmdSair1.Caption = "Sair"
        Me.cmdSair1.Id = 44
        Me.cmdSair1.ImageOptions.SvgImage = CType(resources.GetObject("cmdSair1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSair1.Name = "cmdSair1"
        Me.cmdSair1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdExportarProdutos
        '
        Me.cmdExportarProdutos.Caption = "Produtos e Fotos"
        Me.cmdExportarProdutos.Id = 45
        Me.cmdExportarProdutos.ImageOptions.SvgImage = CType(resources.GetObject("cmdExportarProdutos.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExportarProdutos.Name = "cmdExportarProdutos"
        Me.cmdExportarProdutos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.cmdExportarProdutos.Tag = "100130030"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Opções do Cliente"
        Me.BarSubItem5.Id = 46
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdVerCliente), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdMotivo), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAlterarValor)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdVerCliente
        '
        Me.cmdVerCliente.Caption = "Ver Cliente"
        Me.cmdVerCliente.Id = 47
        Me.cmdVerCliente.Name = "cmdVerCliente"
        Me.cmdVerCliente.Tag = "100130070"
        '
        'cmdMotivo
        '
        Me.cmdMotivo.Caption = "Ver Motivo"
        Me.cmdMotivo.Id = 48
        Me.cmdMotivo.Name = "cmdMotivo"
        Me.cmdMotivo.Tag = "100130080"
        '
        'cmdAlterarStatus
        '
        Me.cmdAlterarStatus.Caption = "Alterar Status"
        Me.cmdAlterarStatus.Id = 49
        Me.cmdAlterarStatus.Name = "cmdAlterarStatus"
        Me.cmdAlterarStatus.Tag = "100130090"
        '
        'cmdAlterarValor
        '
        Me.cmdAlterarValor.Caption = "Alterar Valor"
        Me.cmdAlterarValor.Id = 50
        Me.cmdAlterarValor.Name = "cmdAlterarValor"
        Me.cmdAlterarValor.Tag = "100130100"
        '
        'cmdDanfeEtiqueta
        '
        Me.cmdDanfeEtiqueta.Caption = "Danfe Etiqueta"
        Me.cmdDanfeEtiqueta.Id = 51
        Me.cmdDanfeEtiqueta.ImageOptions.SvgImage = CType(resources.GetObject("cmdDanfeEtiqueta.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDanfeEtiqueta.Name = "cmdDanfeEtiqueta"
        Me.cmdDanfeEtiqueta.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Separaçã&o"
        Me.BarButtonItem1.Id = 52
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdEmissaoLote
        '
        Me.cmdEmissaoLote.Caption = "Emitir NF-e"
        Me.cmdEmissaoLote.Id = 53
        Me.cmdEmissaoLote.ImageOptions.SvgImage = CType(resources.GetObject("cmdEmissaoLote.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEmissaoLote.Name = "cmdEmissaoLote"
        Me.cmdEmissaoLote.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Separação de Pedidos"
        Me.BarSubItem6.Id = 54
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdAguardandoLoja), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdEmitirNFe)})
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdAguardandoLoja
        '
        Me.cmdAguardandoLoja.Caption = "Aguardando Loja"
        Me.cmdAguardandoLoja.Id = 55
        Me.cmdAguardandoLoja.Name = "cmdAguardandoLoja"
        '
        'cmdEmitirNFe
        '
        Me.cmdEmitirNFe.Caption = "Para Emitir de NF-e"
        Me.cmdEmitirNFe.Id = 56
        Me.cmdEmitirNFe.Name = "cmdEmitirNFe"
        '
        'cmdMarcar
        '
        Me.cmdMarcar.Caption = "Marcar Todos"
        Me.cmdMarcar.Id = 57
        Me.cmdMarcar.ImageOptions.SvgImage = CType(resources.GetObject("cmdMarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdMarcar.Name = "cmdMarcar"
        Me.cmdMarcar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdDesmarcar
        '
        Me.cmdDesmarcar.Caption = "Desmarcar Todos"
        Me.cmdDesmarcar.Id = 58
        Me.cmdDesmarcar.ImageOptions.SvgImage = CType(resources.GetObject("cmdDesmarcar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDesmarcar.Name = "cmdDesmarcar"
        Me.cmdDesmarcar.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tilPrincipal, Me.grupoAvancado, Me.ribG3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Opções"
        '
        'tilPrincipal
        '
        Me.tilPrincipal.ItemLinks.Add(Me.cmdEmissaoLote)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDeclaracao)
        Me.tilPrincipal.ItemLinks.Add(Me.cmdDanfeEtiqueta)
        Me.tilPrincipal.Name = "tilPrincipal"
        '
        'grupoAvancado
        '
        Me.grupoAvancado.ItemLinks.Add(Me.cmdMarcar)
        Me.grupoAvancado.ItemLinks.Add(Me.cmdDesmarcar)
        Me.grupoAvancado.Name = "grupoAvancado"
        '
        'ribG3
        '
        Me.ribG3.ItemLinks.Add(Me.navLayout)
        Me.ribG3.ItemLinks.Add(Me.cmdSair1)
        Me.ribG3.Name = "ribG3"
        '
        'frmMP_AutoEmissaoNFELote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_AutoEmissaoNFELote"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Emissão de NF-e em Lote"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MppedidoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpcanalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpstatuspedidoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MppedidoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMarketplace As LordaNor.dsMarketplace
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtcompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtintegracao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_canal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcod_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colvlsubtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvlfrete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvldesconto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvltotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfcpf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MpcanalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MpstatuspedidoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cmdDeclaracao As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNotaFiscal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEditarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTEF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdVendaSemPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdHistorico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSalvarCopia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEtiqueta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdTroco As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdCopiaPedidoLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProcedimento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAvisosLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdImprimirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirPedidoFotos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdImprimirListagem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdProdutosEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdEnviadoFinalizado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdFinalizadoEnviado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdCancelarPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdReceber As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdStatusRecebido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAbrirPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents navLayout As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdSalvaLayout1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExcluiLayout2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdSair1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdExportarProdutos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdVerCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdAlterarValor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDanfeEtiqueta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEmissaoLote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdAguardandoLoja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdEmitirNFe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tilPrincipal As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribG3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grupoAvancado As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdMarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdDesmarcar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
End Class
