<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedeDatasConsultaCompleta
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPedeDatasConsultaCompleta))
        Me.fraTitulo = New DevExpress.XtraEditors.GroupControl()
        Me.cmdVendas = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinalVendas = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicioVendas = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdRecebido = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinalRecebido = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicioRecebido = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdReceber = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.dtFinalReceber = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.dtInicioReceber = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fraCor = New DevExpress.XtraEditors.GroupControl()
        Me.cmbCor = New DevExpress.XtraEditors.LookUpEdit()
        Me.CoresdisponiveisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstoque = New LordaNor.dsEstoque()
        Me.optCor = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTitulo.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.dtFinalVendas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalVendas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dtInicioVendas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioVendas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.dtFinalRecebido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalRecebido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.dtInicioRecebido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioRecebido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.dtFinalReceber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinalReceber.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.dtInicioReceber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicioReceber.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraCor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCor.SuspendLayout()
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoresdisponiveisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraTitulo
        '
        Me.fraTitulo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTitulo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTitulo.AppearanceCaption.Options.UseFont = True
        Me.fraTitulo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTitulo.Controls.Add(Me.cmdVendas)
        Me.fraTitulo.Controls.Add(Me.GroupControl3)
        Me.fraTitulo.Controls.Add(Me.GroupControl1)
        Me.fraTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTitulo.Location = New System.Drawing.Point(0, 0)
        Me.fraTitulo.Name = "fraTitulo"
        Me.fraTitulo.Size = New System.Drawing.Size(416, 80)
        Me.fraTitulo.TabIndex = 1
        Me.fraTitulo.Text = "Período de Vendas"
        '
        'cmdVendas
        '
        Me.cmdVendas.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVendas.Appearance.Options.UseFont = True
        Me.cmdVendas.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdVendas.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVendas.ImageOptions.SvgImage = CType(resources.GetObject("cmdVendas.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdVendas.Location = New System.Drawing.Point(379, 22)
        Me.cmdVendas.Name = "cmdVendas"
        Me.cmdVendas.Size = New System.Drawing.Size(35, 56)
        Me.cmdVendas.TabIndex = 17
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.dtFinalVendas)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(190, 22)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Final"
        '
        'dtFinalVendas
        '
        Me.dtFinalVendas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFinalVendas.EditValue = Nothing
        Me.dtFinalVendas.EnterMoveNextControl = True
        Me.dtFinalVendas.Location = New System.Drawing.Point(2, 22)
        Me.dtFinalVendas.Name = "dtFinalVendas"
        Me.dtFinalVendas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalVendas.Properties.Appearance.Options.UseFont = True
        Me.dtFinalVendas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalVendas.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalVendas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalVendas.Size = New System.Drawing.Size(184, 32)
        Me.dtFinalVendas.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dtInicioVendas)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Início"
        '
        'dtInicioVendas
        '
        Me.dtInicioVendas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtInicioVendas.EditValue = Nothing
        Me.dtInicioVendas.EnterMoveNextControl = True
        Me.dtInicioVendas.Location = New System.Drawing.Point(2, 22)
        Me.dtInicioVendas.Name = "dtInicioVendas"
        Me.dtInicioVendas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioVendas.Properties.Appearance.Options.UseFont = True
        Me.dtInicioVendas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioVendas.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioVendas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioVendas.Size = New System.Drawing.Size(184, 32)
        Me.dtInicioVendas.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.cmdRecebido)
        Me.GroupControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(416, 80)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Período Mercadorias Recebidas"
        '
        'cmdRecebido
        '
        Me.cmdRecebido.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRecebido.Appearance.Options.UseFont = True
        Me.cmdRecebido.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdRecebido.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdRecebido.ImageOptions.SvgImage = CType(resources.GetObject("cmdRecebido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdRecebido.Location = New System.Drawing.Point(379, 22)
        Me.cmdRecebido.Name = "cmdRecebido"
        Me.cmdRecebido.Size = New System.Drawing.Size(35, 56)
        Me.cmdRecebido.TabIndex = 17
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.dtFinalRecebido)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(190, 22)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Final"
        '
        'dtFinalRecebido
        '
        Me.dtFinalRecebido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFinalRecebido.EditValue = Nothing
        Me.dtFinalRecebido.EnterMoveNextControl = True
        Me.dtFinalRecebido.Location = New System.Drawing.Point(2, 22)
        Me.dtFinalRecebido.Name = "dtFinalRecebido"
        Me.dtFinalRecebido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalRecebido.Properties.Appearance.Options.UseFont = True
        Me.dtFinalRecebido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalRecebido.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalRecebido.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalRecebido.Size = New System.Drawing.Size(184, 32)
        Me.dtFinalRecebido.TabIndex = 4
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.dtInicioRecebido)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Início"
        '
        'dtInicioRecebido
        '
        Me.dtInicioRecebido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtInicioRecebido.EditValue = Nothing
        Me.dtInicioRecebido.EnterMoveNextControl = True
        Me.dtInicioRecebido.Location = New System.Drawing.Point(2, 22)
        Me.dtInicioRecebido.Name = "dtInicioRecebido"
        Me.dtInicioRecebido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioRecebido.Properties.Appearance.Options.UseFont = True
        Me.dtInicioRecebido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioRecebido.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioRecebido.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioRecebido.Size = New System.Drawing.Size(184, 32)
        Me.dtInicioRecebido.TabIndex = 2
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.cmdReceber)
        Me.GroupControl6.Controls.Add(Me.GroupControl7)
        Me.GroupControl6.Controls.Add(Me.GroupControl8)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(0, 160)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(416, 80)
        Me.GroupControl6.TabIndex = 3
        Me.GroupControl6.Text = "Período Mercadorias à Receber"
        '
        'cmdReceber
        '
        Me.cmdReceber.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReceber.Appearance.Options.UseFont = True
        Me.cmdReceber.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdReceber.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdReceber.ImageOptions.SvgImage = CType(resources.GetObject("cmdReceber.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdReceber.Location = New System.Drawing.Point(379, 22)
        Me.cmdReceber.Name = "cmdReceber"
        Me.cmdReceber.Size = New System.Drawing.Size(35, 56)
        Me.cmdReceber.TabIndex = 17
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.dtFinalReceber)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(190, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl7.TabIndex = 3
        Me.GroupControl7.Text = "Final"
        '
        'dtFinalReceber
        '
        Me.dtFinalReceber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtFinalReceber.EditValue = Nothing
        Me.dtFinalReceber.EnterMoveNextControl = True
        Me.dtFinalReceber.Location = New System.Drawing.Point(2, 22)
        Me.dtFinalReceber.Name = "dtFinalReceber"
        Me.dtFinalReceber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinalReceber.Properties.Appearance.Options.UseFont = True
        Me.dtFinalReceber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalReceber.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinalReceber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinalReceber.Size = New System.Drawing.Size(184, 32)
        Me.dtFinalReceber.TabIndex = 4
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.dtInicioReceber)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(188, 56)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Início"
        '
        'dtInicioReceber
        '
        Me.dtInicioReceber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtInicioReceber.EditValue = Nothing
        Me.dtInicioReceber.EnterMoveNextControl = True
        Me.dtInicioReceber.Location = New System.Drawing.Point(2, 22)
        Me.dtInicioReceber.Name = "dtInicioReceber"
        Me.dtInicioReceber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicioReceber.Properties.Appearance.Options.UseFont = True
        Me.dtInicioReceber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioReceber.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicioReceber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicioReceber.Size = New System.Drawing.Size(184, 32)
        Me.dtInicioReceber.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 310)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(416, 70)
        Me.PanelControl2.TabIndex = 6
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(349, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 66)
        Me.cmdCancela.TabIndex = 7
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 66)
        Me.cmdConfirma.TabIndex = 6
        Me.cmdConfirma.Text = "Confirma"
        '
        'fraCor
        '
        Me.fraCor.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCor.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCor.AppearanceCaption.Options.UseFont = True
        Me.fraCor.AppearanceCaption.Options.UseForeColor = True
        Me.fraCor.Controls.Add(Me.cmbCor)
        Me.fraCor.Controls.Add(Me.optCor)
        Me.fraCor.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCor.Location = New System.Drawing.Point(0, 240)
        Me.fraCor.Name = "fraCor"
        Me.fraCor.Size = New System.Drawing.Size(416, 69)
        Me.fraCor.TabIndex = 12
        Me.fraCor.Text = "Cor"
        '
        'cmbCor
        '
        Me.cmbCor.Location = New System.Drawing.Point(153, 31)
        Me.cmbCor.Name = "cmbCor"
        Me.cmbCor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCor.Properties.Appearance.Options.UseFont = True
        Me.cmbCor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cor_aux", "Cor", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbCor.Properties.DataSource = Me.CoresdisponiveisBindingSource
        Me.cmbCor.Properties.DisplayMember = "cor_aux"
        Me.cmbCor.Properties.DropDownRows = 9
        Me.cmbCor.Properties.ValueMember = "cod_modelocor"
        Me.cmbCor.Size = New System.Drawing.Size(258, 28)
        Me.cmbCor.TabIndex = 7
        '
        'CoresdisponiveisBindingSource
        '
        Me.CoresdisponiveisBindingSource.DataMember = "cores_disponiveis"
        Me.CoresdisponiveisBindingSource.DataSource = Me.DsEstoque
        '
        'DsEstoque
        '
        Me.DsEstoque.DataSetName = "dsEstoque"
        Me.DsEstoque.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optCor
        '
        Me.optCor.Dock = System.Windows.Forms.DockStyle.Left
        Me.optCor.Location = New System.Drawing.Point(2, 22)
        Me.optCor.Name = "optCor"
        Me.optCor.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher")})
        Me.optCor.Size = New System.Drawing.Size(145, 45)
        Me.optCor.TabIndex = 6
        '
        'frmPedeDatasConsultaCompleta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 380)
        Me.Controls.Add(Me.fraCor)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.fraTitulo)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPedeDatasConsultaCompleta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleção de Períodos"
        CType(Me.fraTitulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTitulo.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.dtFinalVendas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalVendas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dtInicioVendas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioVendas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.dtFinalRecebido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalRecebido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.dtInicioRecebido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioRecebido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.dtFinalReceber.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinalReceber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.dtInicioReceber.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicioReceber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraCor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCor.ResumeLayout(False)
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoresdisponiveisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstoque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraTitulo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinalVendas As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicioVendas As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdVendas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdRecebido As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinalRecebido As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicioRecebido As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdReceber As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinalReceber As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicioReceber As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraCor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optCor As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CoresdisponiveisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEstoque As LordaNor.dsEstoque
End Class
