<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMP_LancarEstoqueFull
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_LancarEstoqueFull))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.fraConta = New DevExpress.XtraEditors.GroupControl()
        Me.cmdZerar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbContaCanal = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.MpcontafullBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMPAuto = New LordaNor.dsMPAuto()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricacao_canal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricacao_conta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdAvancar = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.LancarestoquefullBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcodbarras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcormp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_tamanho = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdatual = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdnova = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraConta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConta.SuspendLayout()
        CType(Me.cmbContaCanal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MpcontafullBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LancarestoquefullBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(648, 56)
        Me.GroupControl1.TabIndex = 4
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
        Me.LabelControl1.Size = New System.Drawing.Size(644, 32)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "LabelControl1"
        '
        'fraConta
        '
        Me.fraConta.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraConta.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraConta.AppearanceCaption.Options.UseFont = True
        Me.fraConta.AppearanceCaption.Options.UseForeColor = True
        Me.fraConta.Controls.Add(Me.cmdZerar)
        Me.fraConta.Controls.Add(Me.cmbContaCanal)
        Me.fraConta.Controls.Add(Me.cmdAvancar)
        Me.fraConta.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraConta.Location = New System.Drawing.Point(0, 56)
        Me.fraConta.Name = "fraConta"
        Me.fraConta.Size = New System.Drawing.Size(648, 75)
        Me.fraConta.TabIndex = 5
        Me.fraConta.Text = "Conta Fulfillment"
        '
        'cmdZerar
        '
        Me.cmdZerar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdZerar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZerar.Appearance.Options.UseFont = True
        Me.cmdZerar.Appearance.Options.UseTextOptions = True
        Me.cmdZerar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdZerar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdZerar.ImageOptions.SvgImage = CType(resources.GetObject("cmdZerar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdZerar.Location = New System.Drawing.Point(529, 25)
        Me.cmdZerar.Name = "cmdZerar"
        Me.cmdZerar.Size = New System.Drawing.Size(114, 45)
        Me.cmdZerar.TabIndex = 4
        Me.cmdZerar.Text = "Zerar Quantidade"
        '
        'cmbContaCanal
        '
        Me.cmbContaCanal.Location = New System.Drawing.Point(6, 34)
        Me.cmbContaCanal.Name = "cmbContaCanal"
        Me.cmbContaCanal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContaCanal.Properties.Appearance.Options.UseFont = True
        Me.cmbContaCanal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbContaCanal.Properties.DataSource = Me.MpcontafullBindingSource
        Me.cmbContaCanal.Properties.DisplayMember = "descricao_conta"
        Me.cmbContaCanal.Properties.PopupView = Me.GridLookUpEdit1View
        Me.cmbContaCanal.Properties.ValueMember = "codigo"
        Me.cmbContaCanal.Size = New System.Drawing.Size(283, 26)
        Me.cmbContaCanal.TabIndex = 2
        '
        'MpcontafullBindingSource
        '
        Me.MpcontafullBindingSource.DataMember = "mp_contafull"
        Me.MpcontafullBindingSource.DataSource = Me.DsMPAuto
        '
        'DsMPAuto
        '
        Me.DsMPAuto.DataSetName = "dsMPAuto"
        Me.DsMPAuto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricacao_canal, Me.coldescricacao_conta})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'coldescricacao_canal
        '
        Me.coldescricacao_canal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricacao_canal.AppearanceCell.Options.UseFont = True
        Me.coldescricacao_canal.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricacao_canal.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricacao_canal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricacao_canal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricacao_canal.AppearanceHeader.Options.UseFont = True
        Me.coldescricacao_canal.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricacao_canal.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricacao_canal.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricacao_canal.Caption = "Canal"
        Me.coldescricacao_canal.FieldName = "descricao_canal"
        Me.coldescricacao_canal.Name = "coldescricacao_canal"
        Me.coldescricacao_canal.OptionsColumn.AllowEdit = False
        Me.coldescricacao_canal.OptionsColumn.AllowFocus = False
        Me.coldescricacao_canal.Visible = True
        Me.coldescricacao_canal.VisibleIndex = 0
        '
        'coldescricacao_conta
        '
        Me.coldescricacao_conta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricacao_conta.AppearanceCell.Options.UseFont = True
        Me.coldescricacao_conta.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricacao_conta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricacao_conta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricacao_conta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricacao_conta.AppearanceHeader.Options.UseFont = True
        Me.coldescricacao_conta.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricacao_conta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricacao_conta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricacao_conta.Caption = "Conta"
        Me.coldescricacao_conta.FieldName = "descricao_conta"
        Me.coldescricacao_conta.Name = "coldescricacao_conta"
        Me.coldescricacao_conta.OptionsColumn.AllowEdit = False
        Me.coldescricacao_conta.OptionsColumn.AllowFocus = False
        Me.coldescricacao_conta.Visible = True
        Me.coldescricacao_conta.VisibleIndex = 1
        '
        'cmdAvancar
        '
        Me.cmdAvancar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdAvancar.ImageOptions.SvgImage = CType(resources.GetObject("cmdAvancar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAvancar.Location = New System.Drawing.Point(295, 25)
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.Size = New System.Drawing.Size(45, 45)
        Me.cmdAvancar.TabIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 601)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(648, 69)
        Me.PanelControl2.TabIndex = 6
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(581, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 1
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleTop
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LancarestoquefullBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 131)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(648, 470)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LancarestoquefullBindingSource
        '
        Me.LancarestoquefullBindingSource.DataMember = "lancar_estoque_full"
        Me.LancarestoquefullBindingSource.DataSource = Me.DsMPAuto
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodbarras, Me.colcormp, Me.coldescricao_tamanho, Me.colqtdatual, Me.colqtdnova})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcodbarras
        '
        Me.colcodbarras.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodbarras.AppearanceCell.Options.UseFont = True
        Me.colcodbarras.AppearanceCell.Options.UseTextOptions = True
        Me.colcodbarras.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodbarras.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodbarras.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodbarras.AppearanceHeader.Options.UseFont = True
        Me.colcodbarras.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodbarras.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodbarras.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodbarras.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodbarras.Caption = "SKU"
        Me.colcodbarras.FieldName = "codbarras"
        Me.colcodbarras.Name = "colcodbarras"
        Me.colcodbarras.OptionsColumn.AllowEdit = False
        Me.colcodbarras.OptionsColumn.AllowFocus = False
        Me.colcodbarras.Visible = True
        Me.colcodbarras.VisibleIndex = 0
        '
        'colcormp
        '
        Me.colcormp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcormp.AppearanceCell.Options.UseFont = True
        Me.colcormp.AppearanceCell.Options.UseTextOptions = True
        Me.colcormp.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcormp.AppearanceHeader.Options.UseFont = True
        Me.colcormp.AppearanceHeader.Options.UseTextOptions = True
        Me.colcormp.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcormp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcormp.Caption = "Cor"
        Me.colcormp.FieldName = "cormp"
        Me.colcormp.Name = "colcormp"
        Me.colcormp.OptionsColumn.AllowEdit = False
        Me.colcormp.OptionsColumn.AllowFocus = False
        Me.colcormp.Visible = True
        Me.colcormp.VisibleIndex = 1
        '
        'coldescricao_tamanho
        '
        Me.coldescricao_tamanho.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceCell.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_tamanho.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseFont = True
        Me.coldescricao_tamanho.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao_tamanho.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao_tamanho.Caption = "Tamanho"
        Me.coldescricao_tamanho.FieldName = "descricao_tamanho"
        Me.coldescricao_tamanho.Name = "coldescricao_tamanho"
        Me.coldescricao_tamanho.OptionsColumn.AllowEdit = False
        Me.coldescricao_tamanho.OptionsColumn.AllowFocus = False
        Me.coldescricao_tamanho.Visible = True
        Me.coldescricao_tamanho.VisibleIndex = 2
        '
        'colqtdatual
        '
        Me.colqtdatual.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdatual.AppearanceCell.Options.UseFont = True
        Me.colqtdatual.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdatual.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdatual.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdatual.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdatual.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdatual.AppearanceHeader.Options.UseFont = True
        Me.colqtdatual.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdatual.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdatual.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdatual.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdatual.Caption = "Qtd. Atual"
        Me.colqtdatual.DisplayFormat.FormatString = "n0"
        Me.colqtdatual.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdatual.FieldName = "qtdatual"
        Me.colqtdatual.Name = "colqtdatual"
        Me.colqtdatual.OptionsColumn.AllowEdit = False
        Me.colqtdatual.OptionsColumn.AllowFocus = False
        Me.colqtdatual.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "qtdatual", "{0:n0}")})
        Me.colqtdatual.Visible = True
        Me.colqtdatual.VisibleIndex = 3
        '
        'colqtdnova
        '
        Me.colqtdnova.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdnova.AppearanceCell.Options.UseFont = True
        Me.colqtdnova.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdnova.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdnova.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdnova.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdnova.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdnova.AppearanceHeader.Options.UseFont = True
        Me.colqtdnova.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdnova.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdnova.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdnova.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdnova.Caption = "Nova Qtd."
        Me.colqtdnova.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colqtdnova.DisplayFormat.FormatString = "n0"
        Me.colqtdnova.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdnova.FieldName = "qtdnova"
        Me.colqtdnova.Name = "colqtdnova"
        Me.colqtdnova.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "qtdnova", "{0:n0}")})
        Me.colqtdnova.Visible = True
        Me.colqtdnova.VisibleIndex = 4
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.MaxLength = 5
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'frmMP_LancarEstoqueFull
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraConta)
        Me.Controls.Add(Me.GroupControl1)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_LancarEstoqueFull"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lançar Estoque Fulfillment"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraConta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConta.ResumeLayout(False)
        CType(Me.cmbContaCanal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MpcontafullBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMPAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LancarestoquefullBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraConta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbContaCanal As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricacao_canal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricacao_conta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdAvancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MpcontafullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMPAuto As LordaNor.dsMPAuto
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LancarestoquefullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodbarras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcormp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_tamanho As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdatual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdnova As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents cmdZerar As DevExpress.XtraEditors.SimpleButton
End Class
