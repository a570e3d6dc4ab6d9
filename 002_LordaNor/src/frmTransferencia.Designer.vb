<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferencia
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransferencia))
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcod_cor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colcor_aux = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecocusto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecovenda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecocustoult = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.QtdtransferenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTransferencia = New LordaNor.dsTransferencia()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcor_aux1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestoqueorigem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestoquedestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltransferir = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DsEstoque = New LordaNor.dsEstoque()
        Me.estoqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QtdtransferenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTransferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.estoqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_cor, Me.colcor_aux, Me.colprecocusto, Me.colprecovenda, Me.colprecocustoult})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colcod_cor
        '
        Me.colcod_cor.Caption = "Cor"
        Me.colcod_cor.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.colcod_cor.FieldName = "cod_cor"
        Me.colcod_cor.Name = "colcod_cor"
        Me.colcod_cor.OptionsColumn.AllowEdit = False
        Me.colcod_cor.OptionsColumn.AllowFocus = False
        Me.colcod_cor.Visible = True
        Me.colcod_cor.VisibleIndex = 0
        Me.colcod_cor.Width = 220
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Cor", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        '
        'colcor_aux
        '
        Me.colcor_aux.Caption = "Cor Fabricante"
        Me.colcor_aux.FieldName = "cor_aux"
        Me.colcor_aux.Name = "colcor_aux"
        Me.colcor_aux.OptionsColumn.AllowEdit = False
        Me.colcor_aux.OptionsColumn.AllowFocus = False
        Me.colcor_aux.Visible = True
        Me.colcor_aux.VisibleIndex = 1
        Me.colcor_aux.Width = 208
        '
        'colprecocusto
        '
        Me.colprecocusto.Caption = "Preço Custo"
        Me.colprecocusto.DisplayFormat.FormatString = "n2"
        Me.colprecocusto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecocusto.FieldName = "precocusto"
        Me.colprecocusto.Name = "colprecocusto"
        Me.colprecocusto.OptionsColumn.AllowEdit = False
        Me.colprecocusto.OptionsColumn.AllowFocus = False
        Me.colprecocusto.Visible = True
        Me.colprecocusto.VisibleIndex = 2
        Me.colprecocusto.Width = 104
        '
        'colprecovenda
        '
        Me.colprecovenda.Caption = "Preço Venda"
        Me.colprecovenda.DisplayFormat.FormatString = "n2"
        Me.colprecovenda.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecovenda.FieldName = "precovenda"
        Me.colprecovenda.Name = "colprecovenda"
        Me.colprecovenda.OptionsColumn.AllowEdit = False
        Me.colprecovenda.OptionsColumn.AllowFocus = False
        Me.colprecovenda.Visible = True
        Me.colprecovenda.VisibleIndex = 3
        Me.colprecovenda.Width = 104
        '
        'colprecocustoult
        '
        Me.colprecocustoult.Caption = "Preço Venda Inicial"
        Me.colprecocustoult.DisplayFormat.FormatString = "n2"
        Me.colprecocustoult.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecocustoult.FieldName = "precovendainicial"
        Me.colprecocustoult.Name = "colprecocustoult"
        Me.colprecocustoult.OptionsColumn.AllowEdit = False
        Me.colprecocustoult.OptionsColumn.AllowFocus = False
        Me.colprecocustoult.Visible = True
        Me.colprecocustoult.VisibleIndex = 4
        Me.colprecocustoult.Width = 104
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = Nothing
        Me.GridControl1.DataSource = Me.QtdtransferenciaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode1.RelationName = "Modelo_Cor"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 58)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit7, Me.RepositoryItemSpinEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(558, 485)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'QtdtransferenciaBindingSource
        '
        Me.QtdtransferenciaBindingSource.DataMember = "qtd_transferencia"
        Me.QtdtransferenciaBindingSource.DataSource = Me.DsTransferencia
        '
        'DsTransferencia
        '
        Me.DsTransferencia.DataSetName = "dsTransferencia"
        Me.DsTransferencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcor_aux1, Me.coldescricao, Me.colestoqueorigem, Me.colestoquedestino, Me.coltransferir})
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.White
        StyleFormatCondition2.Appearance.Options.HighPriority = True
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Expression
        StyleFormatCondition2.Expression = "[transferir] > [estoqueorigem]"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 22
        '
        'colcor_aux1
        '
        Me.colcor_aux1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcor_aux1.AppearanceHeader.Options.UseFont = True
        Me.colcor_aux1.AppearanceHeader.Options.UseTextOptions = True
        Me.colcor_aux1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcor_aux1.Caption = "Cor Fabricante"
        Me.colcor_aux1.FieldName = "cor_aux"
        Me.colcor_aux1.Name = "colcor_aux1"
        Me.colcor_aux1.OptionsColumn.AllowEdit = False
        Me.colcor_aux1.OptionsColumn.AllowFocus = False
        Me.colcor_aux1.OptionsFilter.AllowAutoFilter = False
        Me.colcor_aux1.OptionsFilter.AllowFilter = False
        Me.colcor_aux1.Visible = True
        Me.colcor_aux1.VisibleIndex = 0
        Me.colcor_aux1.Width = 147
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Tamanho"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 63
        '
        'colestoqueorigem
        '
        Me.colestoqueorigem.AppearanceCell.Options.UseTextOptions = True
        Me.colestoqueorigem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestoqueorigem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestoqueorigem.AppearanceHeader.Options.UseFont = True
        Me.colestoqueorigem.AppearanceHeader.Options.UseTextOptions = True
        Me.colestoqueorigem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestoqueorigem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestoqueorigem.Caption = "Estoque Origem"
        Me.colestoqueorigem.FieldName = "estoqueorigem"
        Me.colestoqueorigem.Name = "colestoqueorigem"
        Me.colestoqueorigem.OptionsColumn.AllowEdit = False
        Me.colestoqueorigem.OptionsColumn.AllowFocus = False
        Me.colestoqueorigem.OptionsColumn.ReadOnly = True
        Me.colestoqueorigem.OptionsFilter.AllowAutoFilter = False
        Me.colestoqueorigem.OptionsFilter.AllowFilter = False
        Me.colestoqueorigem.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "estoqueorigem", "{0:n0}")})
        Me.colestoqueorigem.Visible = True
        Me.colestoqueorigem.VisibleIndex = 2
        Me.colestoqueorigem.Width = 98
        '
        'colestoquedestino
        '
        Me.colestoquedestino.AppearanceCell.Options.UseTextOptions = True
        Me.colestoquedestino.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestoquedestino.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colestoquedestino.AppearanceHeader.Options.UseFont = True
        Me.colestoquedestino.AppearanceHeader.Options.UseTextOptions = True
        Me.colestoquedestino.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colestoquedestino.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestoquedestino.Caption = "Estoque Destino"
        Me.colestoquedestino.FieldName = "estoquedestino"
        Me.colestoquedestino.Name = "colestoquedestino"
        Me.colestoquedestino.OptionsColumn.AllowEdit = False
        Me.colestoquedestino.OptionsColumn.AllowFocus = False
        Me.colestoquedestino.OptionsColumn.ReadOnly = True
        Me.colestoquedestino.OptionsFilter.AllowAutoFilter = False
        Me.colestoquedestino.OptionsFilter.AllowFilter = False
        Me.colestoquedestino.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "estoquedestino", "{0:n0}")})
        Me.colestoquedestino.Visible = True
        Me.colestoquedestino.VisibleIndex = 3
        Me.colestoquedestino.Width = 94
        '
        'coltransferir
        '
        Me.coltransferir.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltransferir.AppearanceCell.Options.UseFont = True
        Me.coltransferir.AppearanceCell.Options.UseTextOptions = True
        Me.coltransferir.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltransferir.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltransferir.AppearanceHeader.Options.UseFont = True
        Me.coltransferir.AppearanceHeader.Options.UseTextOptions = True
        Me.coltransferir.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltransferir.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltransferir.Caption = "Quantidade a Transferir"
        Me.coltransferir.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.coltransferir.FieldName = "transferir"
        Me.coltransferir.Name = "coltransferir"
        Me.coltransferir.OptionsFilter.AllowAutoFilter = False
        Me.coltransferir.OptionsFilter.AllowFilter = False
        Me.coltransferir.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "transferir", "{0:n0}")})
        Me.coltransferir.Visible = True
        Me.coltransferir.VisibleIndex = 4
        Me.coltransferir.Width = 67
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.MaxLength = 4
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 543)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(558, 69)
        Me.PanelControl2.TabIndex = 8
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(491, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 18
        Me.SimpleButton6.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 15
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(554, 54)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Referência/Modelo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Size = New System.Drawing.Size(550, 30)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "LabelControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(558, 58)
        Me.PanelControl1.TabIndex = 11
        '
        'DsEstoque
        '
        Me.DsEstoque.DataSetName = "dsEstoque"
        Me.DsEstoque.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'estoqueBindingSource
        '
        Me.estoqueBindingSource.DataMember = "estoque"
        Me.estoqueBindingSource.DataSource = Me.DsEstoque
        '
        'frmTransferencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 612)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmTransferencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transferência"
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QtdtransferenciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTransferencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.estoqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcod_cor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colcor_aux As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocusto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecovenda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecocustoult As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colcor_aux1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestoqueorigem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestoquedestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltransferir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents QtdtransferenciaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEstoque As LordaNor.dsEstoque
    Friend WithEvents estoqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTransferencia As LordaNor.dsTransferencia
End Class
