<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendaMovimentoManutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendaMovimentoManutencao))
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.VendatipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVenda = New LordaNor.dsVenda()
        Me.fraID = New DevExpress.XtraEditors.GroupControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraConfiguraAutomatico = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLocal = New DevExpress.XtraEditors.LookUpEdit()
        Me.CplocaltituloBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPagar = New LordaNor.dsPagar()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbForma = New DevExpress.XtraEditors.LookUpEdit()
        Me.CpformapagtoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SelecionagrupoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao_grupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao_subgrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.chkLancaAutomatico = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendatipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraID.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConfiguraAutomatico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConfiguraAutomatico.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbLocal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CplocaltituloBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CpformapagtoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelecionagrupoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.chkLancaAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton6)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 160)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(626, 69)
        Me.PanelControl2.TabIndex = 5
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(559, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton6.TabIndex = 7
        Me.SimpleButton6.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 6
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.fraID)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(626, 54)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(268, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(282, 50)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Grupo"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Grupo", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.VendatipoBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Size = New System.Drawing.Size(278, 28)
        Me.LookUpEdit2.TabIndex = 4
        '
        'VendatipoBindingSource
        '
        Me.VendatipoBindingSource.DataMember = "venda_tipo"
        Me.VendatipoBindingSource.DataSource = Me.DsVenda
        '
        'DsVenda
        '
        Me.DsVenda.DataSetName = "dsVenda"
        Me.DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fraID
        '
        Me.fraID.Controls.Add(Me.txtID)
        Me.fraID.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraID.Location = New System.Drawing.Point(550, 2)
        Me.fraID.Name = "fraID"
        Me.fraID.Size = New System.Drawing.Size(74, 50)
        Me.fraID.TabIndex = 4
        Me.fraID.Text = "ID"
        '
        'txtID
        '
        Me.txtID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(2, 22)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtID.Properties.MaxLength = 2
        Me.txtID.Size = New System.Drawing.Size(70, 28)
        Me.txtID.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtDescricao)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(266, 50)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Descrição"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(2, 22)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescricao.Properties.MaxLength = 20
        Me.txtDescricao.Size = New System.Drawing.Size(262, 28)
        Me.txtDescricao.TabIndex = 2
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'fraConfiguraAutomatico
        '
        Me.fraConfiguraAutomatico.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraConfiguraAutomatico.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraConfiguraAutomatico.AppearanceCaption.Options.UseFont = True
        Me.fraConfiguraAutomatico.AppearanceCaption.Options.UseForeColor = True
        Me.fraConfiguraAutomatico.Controls.Add(Me.GroupControl9)
        Me.fraConfiguraAutomatico.Controls.Add(Me.GroupControl8)
        Me.fraConfiguraAutomatico.Controls.Add(Me.GroupControl7)
        Me.fraConfiguraAutomatico.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraConfiguraAutomatico.Location = New System.Drawing.Point(0, 88)
        Me.fraConfiguraAutomatico.Name = "fraConfiguraAutomatico"
        Me.fraConfiguraAutomatico.Size = New System.Drawing.Size(626, 71)
        Me.fraConfiguraAutomatico.TabIndex = 7
        Me.fraConfiguraAutomatico.Text = "Lançamento Automático Contas à Pagar"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbLocal)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(449, 22)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(175, 47)
        Me.GroupControl9.TabIndex = 6
        Me.GroupControl9.Text = "Local"
        '
        'cmbLocal
        '
        Me.cmbLocal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbLocal.EnterMoveNextControl = True
        Me.cmbLocal.Location = New System.Drawing.Point(2, 22)
        Me.cmbLocal.Name = "cmbLocal"
        Me.cmbLocal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLocal.Properties.Appearance.Options.UseFont = True
        Me.cmbLocal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLocal.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Local", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbLocal.Properties.DataSource = Me.CplocaltituloBindingSource
        Me.cmbLocal.Properties.DisplayMember = "descricao"
        Me.cmbLocal.Properties.NullText = "Não Configurado"
        Me.cmbLocal.Properties.ValueMember = "codigo"
        Me.cmbLocal.Size = New System.Drawing.Size(171, 24)
        Me.cmbLocal.TabIndex = 4
        '
        'CplocaltituloBindingSource
        '
        Me.CplocaltituloBindingSource.DataMember = "cp_localtitulo"
        Me.CplocaltituloBindingSource.DataSource = Me.DsPagar
        '
        'DsPagar
        '
        Me.DsPagar.DataSetName = "dsPagar"
        Me.DsPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.cmbForma)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(268, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(181, 47)
        Me.GroupControl8.TabIndex = 5
        Me.GroupControl8.Text = "Forma de Pagamento"
        '
        'cmbForma
        '
        Me.cmbForma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbForma.EnterMoveNextControl = True
        Me.cmbForma.Location = New System.Drawing.Point(2, 22)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbForma.Properties.DataSource = Me.CpformapagtoBindingSource
        Me.cmbForma.Properties.DisplayMember = "descricao"
        Me.cmbForma.Properties.NullText = "Não Configurado"
        Me.cmbForma.Properties.ValueMember = "codigo"
        Me.cmbForma.Size = New System.Drawing.Size(177, 24)
        Me.cmbForma.TabIndex = 4
        '
        'CpformapagtoBindingSource
        '
        Me.CpformapagtoBindingSource.DataMember = "cp_formapagto"
        Me.CpformapagtoBindingSource.DataSource = Me.DsPagar
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.SearchLookUpEdit1)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(266, 47)
        Me.GroupControl7.TabIndex = 4
        Me.GroupControl7.Text = "Grupo/Subgrupo de Conta"
        '
        'SearchLookUpEdit1
        '
        Me.SearchLookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchLookUpEdit1.EditValue = ""
        Me.SearchLookUpEdit1.EnterMoveNextControl = True
        Me.SearchLookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SearchLookUpEdit1.Name = "SearchLookUpEdit1"
        Me.SearchLookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchLookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.SearchLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEdit1.Properties.DataSource = Me.SelecionagrupoBindingSource
        Me.SearchLookUpEdit1.Properties.DisplayMember = "descricao_completa"
        Me.SearchLookUpEdit1.Properties.NullText = "Não Configurado"
        Me.SearchLookUpEdit1.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.SearchLookUpEdit1.Properties.ValueMember = "codigo"
        Me.SearchLookUpEdit1.Size = New System.Drawing.Size(262, 24)
        Me.SearchLookUpEdit1.TabIndex = 7
        '
        'SelecionagrupoBindingSource
        '
        Me.SelecionagrupoBindingSource.DataMember = "seleciona_grupo"
        Me.SelecionagrupoBindingSource.DataSource = Me.DsPagar
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao_grupo, Me.coldescricao_subgrupo})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsCustomization.AllowGroup = False
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'coldescricao_grupo
        '
        Me.coldescricao_grupo.Caption = "Grupo"
        Me.coldescricao_grupo.FieldName = "descricao_grupo"
        Me.coldescricao_grupo.Name = "coldescricao_grupo"
        Me.coldescricao_grupo.OptionsColumn.AllowEdit = False
        Me.coldescricao_grupo.OptionsColumn.AllowFocus = False
        Me.coldescricao_grupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao_grupo.Visible = True
        Me.coldescricao_grupo.VisibleIndex = 0
        '
        'coldescricao_subgrupo
        '
        Me.coldescricao_subgrupo.Caption = "Subgrupo"
        Me.coldescricao_subgrupo.FieldName = "descricao_subgrupo"
        Me.coldescricao_subgrupo.Name = "coldescricao_subgrupo"
        Me.coldescricao_subgrupo.OptionsColumn.AllowEdit = False
        Me.coldescricao_subgrupo.OptionsColumn.AllowFocus = False
        Me.coldescricao_subgrupo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldescricao_subgrupo.Visible = True
        Me.coldescricao_subgrupo.VisibleIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.chkLancaAutomatico)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(626, 34)
        Me.PanelControl3.TabIndex = 8
        '
        'chkLancaAutomatico
        '
        Me.chkLancaAutomatico.Location = New System.Drawing.Point(8, 6)
        Me.chkLancaAutomatico.Name = "chkLancaAutomatico"
        Me.chkLancaAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLancaAutomatico.Properties.Appearance.Options.UseFont = True
        Me.chkLancaAutomatico.Properties.Caption = "Configurar lançamento automático de Despesas da Loja no Contas à Pagar"
        Me.chkLancaAutomatico.Size = New System.Drawing.Size(542, 22)
        Me.chkLancaAutomatico.TabIndex = 0
        '
        'frmVendaMovimentoManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 229)
        Me.Controls.Add(Me.fraConfiguraAutomatico)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVendaMovimentoManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Movimentação de Caixa"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendatipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraID.ResumeLayout(False)
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConfiguraAutomatico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConfiguraAutomatico.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbLocal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CplocaltituloBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CpformapagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelecionagrupoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.chkLancaAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents DsVenda As dsVenda
    Friend WithEvents VendatipoBindingSource As BindingSource
    Friend WithEvents fraID As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraConfiguraAutomatico As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLocal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbForma As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao_grupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_subgrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CplocaltituloBindingSource As BindingSource
    Friend WithEvents DsPagar As dsPagar
    Friend WithEvents CpformapagtoBindingSource As BindingSource
    Friend WithEvents SelecionagrupoBindingSource As BindingSource
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkLancaAutomatico As DevExpress.XtraEditors.CheckEdit
End Class
