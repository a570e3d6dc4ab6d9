<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadastroPDManutencao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadastroPDManutencao))
        Me.fraDescricao = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraDetalhes = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipo = New DevExpress.XtraEditors.LookUpEdit()
        Me.FunctipopdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFuncionarios = New LordaNor.dsFuncionarios()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optVisualiza = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optPD = New DevExpress.XtraEditors.RadioGroup()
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
        CType(Me.fraDescricao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDescricao.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraDetalhes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDetalhes.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctipopdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optVisualiza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optPD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'fraDescricao
        '
        Me.fraDescricao.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDescricao.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraDescricao.AppearanceCaption.Options.UseFont = True
        Me.fraDescricao.AppearanceCaption.Options.UseForeColor = True
        Me.fraDescricao.Controls.Add(Me.txtDescricao)
        Me.fraDescricao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDescricao.Location = New System.Drawing.Point(0, 0)
        Me.fraDescricao.Name = "fraDescricao"
        Me.fraDescricao.Size = New System.Drawing.Size(602, 53)
        Me.fraDescricao.TabIndex = 0
        Me.fraDescricao.Text = "Descrição"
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
        Me.txtDescricao.Properties.MaxLength = 50
        Me.txtDescricao.Size = New System.Drawing.Size(598, 28)
        Me.txtDescricao.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 214)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(602, 69)
        Me.PanelControl2.TabIndex = 9
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(535, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 11
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 10
        Me.cmdConfirma.Text = "Confirma"
        '
        'fraDetalhes
        '
        Me.fraDetalhes.Controls.Add(Me.GroupControl3)
        Me.fraDetalhes.Controls.Add(Me.GroupControl2)
        Me.fraDetalhes.Controls.Add(Me.GroupControl1)
        Me.fraDetalhes.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDetalhes.Location = New System.Drawing.Point(0, 53)
        Me.fraDetalhes.Name = "fraDetalhes"
        Me.fraDetalhes.Size = New System.Drawing.Size(602, 55)
        Me.fraDetalhes.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.cmbTipo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(362, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(238, 51)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Tipo"
        '
        'cmbTipo
        '
        Me.cmbTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipo.EnterMoveNextControl = True
        Me.cmbTipo.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipo.Properties.Appearance.Options.UseFont = True
        Me.cmbTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbTipo.Properties.DataSource = Me.FunctipopdBindingSource
        Me.cmbTipo.Properties.DisplayMember = "descricao"
        Me.cmbTipo.Properties.ValueMember = "codigo"
        Me.cmbTipo.Size = New System.Drawing.Size(234, 28)
        Me.cmbTipo.TabIndex = 8
        '
        'FunctipopdBindingSource
        '
        Me.FunctipopdBindingSource.DataMember = "func_tipopd"
        Me.FunctipopdBindingSource.DataSource = Me.DsFuncionarios
        '
        'DsFuncionarios
        '
        Me.DsFuncionarios.DataSetName = "dsFuncionarios"
        Me.DsFuncionarios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optVisualiza)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(203, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(159, 51)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Loja Visualiza Verba ?"
        '
        'optVisualiza
        '
        Me.optVisualiza.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optVisualiza.EnterMoveNextControl = True
        Me.optVisualiza.Location = New System.Drawing.Point(2, 22)
        Me.optVisualiza.Name = "optVisualiza"
        Me.optVisualiza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVisualiza.Properties.Appearance.Options.UseFont = True
        Me.optVisualiza.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optVisualiza.Size = New System.Drawing.Size(155, 27)
        Me.optVisualiza.TabIndex = 6
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optPD)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(201, 51)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Incidência"
        '
        'optPD
        '
        Me.optPD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPD.EnterMoveNextControl = True
        Me.optPD.Location = New System.Drawing.Point(2, 22)
        Me.optPD.Name = "optPD"
        Me.optPD.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPD.Properties.Appearance.Options.UseFont = True
        Me.optPD.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Provento"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Desconto")})
        Me.optPD.Size = New System.Drawing.Size(197, 27)
        Me.optPD.TabIndex = 4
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
        Me.fraConfiguraAutomatico.Location = New System.Drawing.Point(0, 142)
        Me.fraConfiguraAutomatico.Name = "fraConfiguraAutomatico"
        Me.fraConfiguraAutomatico.Size = New System.Drawing.Size(602, 71)
        Me.fraConfiguraAutomatico.TabIndex = 10
        Me.fraConfiguraAutomatico.Text = "Lançamento Automático Contas à Pagar"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbLocal)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(449, 22)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(151, 47)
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
        Me.cmbLocal.Size = New System.Drawing.Size(147, 24)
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
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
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
        Me.PanelControl3.Location = New System.Drawing.Point(0, 108)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(602, 34)
        Me.PanelControl3.TabIndex = 11
        '
        'chkLancaAutomatico
        '
        Me.chkLancaAutomatico.Location = New System.Drawing.Point(8, 6)
        Me.chkLancaAutomatico.Name = "chkLancaAutomatico"
        Me.chkLancaAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLancaAutomatico.Properties.Appearance.Options.UseFont = True
        Me.chkLancaAutomatico.Properties.Caption = "Configurar lançamento automático Feito na Loja no Contas à Pagar"
        Me.chkLancaAutomatico.Size = New System.Drawing.Size(542, 22)
        Me.chkLancaAutomatico.TabIndex = 0
        '
        'frmCadastroPDManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 283)
        Me.Controls.Add(Me.fraConfiguraAutomatico)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.fraDetalhes)
        Me.Controls.Add(Me.fraDescricao)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadastroPDManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Proventos e Descontos"
        CType(Me.fraDescricao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDescricao.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraDetalhes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDetalhes.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctipopdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFuncionarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optVisualiza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optPD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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

    Friend WithEvents fraDescricao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraDetalhes As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optPD As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optVisualiza As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents FunctipopdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFuncionarios As LordaNor.dsFuncionarios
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
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkLancaAutomatico As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SelecionagrupoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPagar As LordaNor.dsPagar
    Friend WithEvents CplocaltituloBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CpformapagtoBindingSource As System.Windows.Forms.BindingSource
End Class
