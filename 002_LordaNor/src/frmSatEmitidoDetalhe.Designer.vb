<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSatEmitidoDetalhe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSatEmitidoDetalhe))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CaixafinanceiroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCaixa = New LordaNor.dsCaixa()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colgrupo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpagto_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.CaixaprodutosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmarca_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltamanho_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldesconto_v = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecopadrao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecocusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navBar1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaixafinanceiroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaixaprodutosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(83, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(721, 211)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Forma de Pagamento"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CaixafinanceiroBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(717, 187)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CaixafinanceiroBindingSource
        '
        Me.CaixafinanceiroBindingSource.DataMember = "caixa_financeiro"
        Me.CaixafinanceiroBindingSource.DataSource = Me.DsCaixa
        '
        'DsCaixa
        '
        Me.DsCaixa.DataSetName = "dsCaixa"
        Me.DsCaixa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colgrupo_descricao, Me.colpagto_descricao, Me.colparcelas, Me.colvalor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 27
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'colgrupo_descricao
        '
        Me.colgrupo_descricao.Caption = "Grupo"
        Me.colgrupo_descricao.FieldName = "grupo_descricao"
        Me.colgrupo_descricao.Name = "colgrupo_descricao"
        Me.colgrupo_descricao.OptionsColumn.AllowEdit = False
        Me.colgrupo_descricao.OptionsColumn.AllowFocus = False
        Me.colgrupo_descricao.Visible = True
        Me.colgrupo_descricao.VisibleIndex = 0
        Me.colgrupo_descricao.Width = 219
        '
        'colpagto_descricao
        '
        Me.colpagto_descricao.Caption = "Forma de Pagamento"
        Me.colpagto_descricao.FieldName = "pagto_descricao"
        Me.colpagto_descricao.Name = "colpagto_descricao"
        Me.colpagto_descricao.OptionsColumn.AllowEdit = False
        Me.colpagto_descricao.OptionsColumn.AllowFocus = False
        Me.colpagto_descricao.Visible = True
        Me.colpagto_descricao.VisibleIndex = 1
        Me.colpagto_descricao.Width = 201
        '
        'colparcelas
        '
        Me.colparcelas.AppearanceCell.Options.UseTextOptions = True
        Me.colparcelas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcelas.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcelas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcelas.Caption = "Parcelas"
        Me.colparcelas.FieldName = "parcelas"
        Me.colparcelas.Name = "colparcelas"
        Me.colparcelas.OptionsColumn.AllowEdit = False
        Me.colparcelas.OptionsColumn.AllowFocus = False
        Me.colparcelas.Visible = True
        Me.colparcelas.VisibleIndex = 2
        Me.colparcelas.Width = 114
        '
        'colvalor
        '
        Me.colvalor.Caption = "Valor"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 3
        Me.colvalor.Width = 118
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(83, 211)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(721, 351)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Itens Vendidos"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CaixaprodutosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 22)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(717, 327)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'CaixaprodutosBindingSource
        '
        Me.CaixaprodutosBindingSource.DataMember = "caixa_produtos"
        Me.CaixaprodutosBindingSource.DataSource = Me.DsCaixa
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca_descricao, Me.colmodelo_descricao, Me.colcor_aux, Me.coltamanho_descricao, Me.colqtde, Me.colprecoliquido, Me.colTotal, Me.coldesconto_v, Me.colprecopadrao, Me.colprecocusto})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 27
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'colmarca_descricao
        '
        Me.colmarca_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca_descricao.AppearanceCell.Options.UseFont = True
        Me.colmarca_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmarca_descricao.AppearanceHeader.Options.UseFont = True
        Me.colmarca_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarca_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca_descricao.Caption = "Marca"
        Me.colmarca_descricao.FieldName = "marca_descricao"
        Me.colmarca_descricao.Name = "colmarca_descricao"
        Me.colmarca_descricao.OptionsColumn.AllowEdit = False
        Me.colmarca_descricao.OptionsColumn.AllowFocus = False
        Me.colmarca_descricao.OptionsFilter.AllowAutoFilter = False
        Me.colmarca_descricao.OptionsFilter.AllowFilter = False
        Me.colmarca_descricao.Visible = True
        Me.colmarca_descricao.VisibleIndex = 0
        Me.colmarca_descricao.Width = 133
        '
        'colmodelo_descricao
        '
        Me.colmodelo_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceCell.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceHeader.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo_descricao.Caption = "Referência/Modelo"
        Me.colmodelo_descricao.FieldName = "modelo_descricao"
        Me.colmodelo_descricao.Name = "colmodelo_descricao"
        Me.colmodelo_descricao.OptionsColumn.AllowEdit = False
        Me.colmodelo_descricao.OptionsColumn.AllowFocus = False
        Me.colmodelo_descricao.OptionsFilter.AllowAutoFilter = False
        Me.colmodelo_descricao.OptionsFilter.AllowFilter = False
        Me.colmodelo_descricao.Visible = True
        Me.colmodelo_descricao.VisibleIndex = 1
        Me.colmodelo_descricao.Width = 195
        '
        'colcor_aux
        '
        Me.colcor_aux.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceCell.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux.Caption = "Cor Fabricante"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.OptionsFilter.AllowAutoFilter = False
        Me.colcor_aux.OptionsFilter.AllowFilter = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 2
        Me.colcor_aux.Width = 72
        '
        'coltamanho_descricao
        '
        Me.coltamanho_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltamanho_descricao.AppearanceCell.Options.UseFont = True
        Me.coltamanho_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.coltamanho_descricao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltamanho_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltamanho_descricao.AppearanceHeader.Options.UseFont = True
        Me.coltamanho_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coltamanho_descricao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltamanho_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltamanho_descricao.Caption = "Tamanho"
        Me.coltamanho_descricao.FieldName = "tamanho_descricao"
        Me.coltamanho_descricao.Name = "coltamanho_descricao"
        Me.coltamanho_descricao.OptionsColumn.AllowEdit = False
        Me.coltamanho_descricao.OptionsColumn.AllowFocus = False
        Me.coltamanho_descricao.OptionsFilter.AllowAutoFilter = False
        Me.coltamanho_descricao.OptionsFilter.AllowFilter = False
        Me.coltamanho_descricao.Visible = True
        Me.coltamanho_descricao.VisibleIndex = 3
        Me.coltamanho_descricao.Width = 67
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceCell.Options.UseFont = True
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Qtd"
        Me.colqtde.DisplayFormat.FormatString = "n0"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "qtde"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsFilter.AllowAutoFilter = False
        Me.colqtde.OptionsFilter.AllowFilter = False
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 4
        Me.colqtde.Width = 36
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Preço"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "precoliquido"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsFilter.AllowAutoFilter = False
        Me.colprecoliquido.OptionsFilter.AllowFilter = False
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 5
        Me.colprecoliquido.Width = 67
        '
        'colTotal
        '
        Me.colTotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotal.AppearanceCell.Options.UseFont = True
        Me.colTotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotal.AppearanceHeader.Options.UseFont = True
        Me.colTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTotal.Caption = "Total"
        Me.colTotal.DisplayFormat.FormatString = "n2"
        Me.colTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotal.FieldName = "colTotal"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.OptionsColumn.AllowEdit = False
        Me.colTotal.OptionsColumn.AllowFocus = False
        Me.colTotal.OptionsFilter.AllowAutoFilter = False
        Me.colTotal.OptionsFilter.AllowFilter = False
        Me.colTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "colTotal", "{0:n2}")})
        Me.colTotal.UnboundExpression = "[qtde] * [precoliquido]"
        Me.colTotal.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 6
        Me.colTotal.Width = 82
        '
        'coldesconto_v
        '
        Me.coldesconto_v.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceCell.Options.UseFont = True
        Me.coldesconto_v.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldesconto_v.AppearanceHeader.Options.UseFont = True
        Me.coldesconto_v.AppearanceHeader.Options.UseTextOptions = True
        Me.coldesconto_v.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldesconto_v.Caption = "Desconto"
        Me.coldesconto_v.DisplayFormat.FormatString = "n2"
        Me.coldesconto_v.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldesconto_v.FieldName = "desconto_v"
        Me.coldesconto_v.Name = "coldesconto_v"
        Me.coldesconto_v.OptionsColumn.AllowEdit = False
        Me.coldesconto_v.OptionsColumn.AllowFocus = False
        Me.coldesconto_v.OptionsFilter.AllowAutoFilter = False
        Me.coldesconto_v.OptionsFilter.AllowFilter = False
        '
        'colprecopadrao
        '
        Me.colprecopadrao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceCell.Options.UseFont = True
        Me.colprecopadrao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecopadrao.AppearanceHeader.Options.UseFont = True
        Me.colprecopadrao.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecopadrao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecopadrao.Caption = "Preço Padrão"
        Me.colprecopadrao.DisplayFormat.FormatString = "n2"
        Me.colprecopadrao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecopadrao.FieldName = "precopadrao"
        Me.colprecopadrao.Name = "colprecopadrao"
        Me.colprecopadrao.OptionsColumn.AllowEdit = False
        Me.colprecopadrao.OptionsColumn.AllowFocus = False
        Me.colprecopadrao.OptionsFilter.AllowAutoFilter = False
        Me.colprecopadrao.OptionsFilter.AllowFilter = False
        '
        'colprecocusto
        '
        Me.colprecocusto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecocusto.AppearanceCell.Options.UseFont = True
        Me.colprecocusto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecocusto.AppearanceHeader.Options.UseFont = True
        Me.colprecocusto.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecocusto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecocusto.Caption = "Preço Custo"
        Me.colprecocusto.DisplayFormat.FormatString = "n2"
        Me.colprecocusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecocusto.FieldName = "precocusto"
        Me.colprecocusto.Name = "colprecocusto"
        Me.colprecocusto.OptionsColumn.AllowEdit = False
        Me.colprecocusto.OptionsColumn.AllowFocus = False
        Me.colprecocusto.OptionsFilter.AllowAutoFilter = False
        Me.colprecocusto.OptionsFilter.AllowFilter = False
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navBar1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navBar1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 83
        Me.NavBarControl1.Size = New System.Drawing.Size(83, 562)
        Me.NavBarControl1.TabIndex = 24
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navBar1
        '
        Me.navBar1.Caption = "Home"
        Me.navBar1.Expanded = True
        Me.navBar1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navBar1.Name = "navBar1"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'frmSatEmitidoDetalhe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 562)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmSatEmitidoDetalhe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhes da Venda"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaixafinanceiroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCaixa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaixaprodutosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navBar1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CaixafinanceiroBindingSource As BindingSource
    Friend WithEvents DsCaixa As dsCaixa
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colgrupo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpagto_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CaixaprodutosBindingSource As BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarca_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltamanho_descricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecoliquido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldesconto_v As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecopadrao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocusto As DevExpress.XtraGrid.Columns.GridColumn
End Class
