<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientesCampos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientesCampos))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optsexo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optecivil = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optnascimento = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optdiames = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.optendereco = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.optcelular = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.optresidencial = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.optcomercial = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.optemail = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.optobs = New DevExpress.XtraEditors.RadioGroup()
        Me.fraGrupo1 = New DevExpress.XtraEditors.GroupControl()
        Me.optgrupo1 = New DevExpress.XtraEditors.RadioGroup()
        Me.fraGrupo2 = New DevExpress.XtraEditors.GroupControl()
        Me.optgrupo2 = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCampo1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCampo2 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optsexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optecivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optnascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optdiames.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.optendereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.optcelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.optresidencial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.optcomercial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.optemail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.optobs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo1.SuspendLayout()
        CType(Me.optgrupo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo2.SuspendLayout()
        CType(Me.optgrupo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtCampo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtCampo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optsexo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Gênero"
        '
        'optsexo
        '
        Me.optsexo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optsexo.EnterMoveNextControl = True
        Me.optsexo.Location = New System.Drawing.Point(2, 22)
        Me.optsexo.Name = "optsexo"
        Me.optsexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optsexo.Properties.Appearance.Options.UseFont = True
        Me.optsexo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optsexo.Size = New System.Drawing.Size(182, 122)
        Me.optsexo.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optecivil)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(188, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Estado Civil"
        '
        'optecivil
        '
        Me.optecivil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optecivil.EnterMoveNextControl = True
        Me.optecivil.Location = New System.Drawing.Point(2, 22)
        Me.optecivil.Name = "optecivil"
        Me.optecivil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optecivil.Properties.Appearance.Options.UseFont = True
        Me.optecivil.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optecivil.Size = New System.Drawing.Size(182, 122)
        Me.optecivil.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optnascimento)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(374, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Data de Nascimento"
        '
        'optnascimento
        '
        Me.optnascimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optnascimento.EnterMoveNextControl = True
        Me.optnascimento.Location = New System.Drawing.Point(2, 22)
        Me.optnascimento.Name = "optnascimento"
        Me.optnascimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optnascimento.Properties.Appearance.Options.UseFont = True
        Me.optnascimento.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optnascimento.Size = New System.Drawing.Size(182, 122)
        Me.optnascimento.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optdiames)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(560, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Dia/Mês Nascimento"
        '
        'optdiames
        '
        Me.optdiames.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optdiames.EnterMoveNextControl = True
        Me.optdiames.Location = New System.Drawing.Point(2, 22)
        Me.optdiames.Name = "optdiames"
        Me.optdiames.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optdiames.Properties.Appearance.Options.UseFont = True
        Me.optdiames.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optdiames.Size = New System.Drawing.Size(182, 122)
        Me.optdiames.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.optendereco)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Endereço Completo"
        '
        'optendereco
        '
        Me.optendereco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optendereco.EnterMoveNextControl = True
        Me.optendereco.Location = New System.Drawing.Point(2, 22)
        Me.optendereco.Name = "optendereco"
        Me.optendereco.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optendereco.Properties.Appearance.Options.UseFont = True
        Me.optendereco.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optendereco.Size = New System.Drawing.Size(182, 122)
        Me.optendereco.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.optcelular)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(188, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Telefone Celular"
        '
        'optcelular
        '
        Me.optcelular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optcelular.EnterMoveNextControl = True
        Me.optcelular.Location = New System.Drawing.Point(2, 22)
        Me.optcelular.Name = "optcelular"
        Me.optcelular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcelular.Properties.Appearance.Options.UseFont = True
        Me.optcelular.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optcelular.Size = New System.Drawing.Size(182, 122)
        Me.optcelular.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.optresidencial)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(374, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Telefone Residencial"
        '
        'optresidencial
        '
        Me.optresidencial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optresidencial.EnterMoveNextControl = True
        Me.optresidencial.Location = New System.Drawing.Point(2, 22)
        Me.optresidencial.Name = "optresidencial"
        Me.optresidencial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optresidencial.Properties.Appearance.Options.UseFont = True
        Me.optresidencial.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optresidencial.Size = New System.Drawing.Size(182, 122)
        Me.optresidencial.TabIndex = 0
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.optcomercial)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(560, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl8.TabIndex = 3
        Me.GroupControl8.Text = "Telefone Comercial"
        '
        'optcomercial
        '
        Me.optcomercial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optcomercial.EnterMoveNextControl = True
        Me.optcomercial.Location = New System.Drawing.Point(2, 22)
        Me.optcomercial.Name = "optcomercial"
        Me.optcomercial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcomercial.Properties.Appearance.Options.UseFont = True
        Me.optcomercial.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optcomercial.Size = New System.Drawing.Size(182, 122)
        Me.optcomercial.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.optemail)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "E-mail"
        '
        'optemail
        '
        Me.optemail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optemail.EnterMoveNextControl = True
        Me.optemail.Location = New System.Drawing.Point(2, 22)
        Me.optemail.Name = "optemail"
        Me.optemail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optemail.Properties.Appearance.Options.UseFont = True
        Me.optemail.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optemail.Size = New System.Drawing.Size(182, 122)
        Me.optemail.TabIndex = 0
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.optobs)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(188, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(186, 146)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "Observações"
        '
        'optobs
        '
        Me.optobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optobs.EnterMoveNextControl = True
        Me.optobs.Location = New System.Drawing.Point(2, 22)
        Me.optobs.Name = "optobs"
        Me.optobs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optobs.Properties.Appearance.Options.UseFont = True
        Me.optobs.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optobs.Size = New System.Drawing.Size(182, 122)
        Me.optobs.TabIndex = 0
        '
        'fraGrupo1
        '
        Me.fraGrupo1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupo1.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo1.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupo1.Controls.Add(Me.optgrupo1)
        Me.fraGrupo1.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo1.Location = New System.Drawing.Point(374, 2)
        Me.fraGrupo1.Name = "fraGrupo1"
        Me.fraGrupo1.Size = New System.Drawing.Size(186, 146)
        Me.fraGrupo1.TabIndex = 2
        Me.fraGrupo1.Text = "Grupo 1"
        '
        'optgrupo1
        '
        Me.optgrupo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optgrupo1.EnterMoveNextControl = True
        Me.optgrupo1.Location = New System.Drawing.Point(2, 22)
        Me.optgrupo1.Name = "optgrupo1"
        Me.optgrupo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgrupo1.Properties.Appearance.Options.UseFont = True
        Me.optgrupo1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optgrupo1.Size = New System.Drawing.Size(182, 122)
        Me.optgrupo1.TabIndex = 0
        '
        'fraGrupo2
        '
        Me.fraGrupo2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGrupo2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraGrupo2.AppearanceCaption.Options.UseFont = True
        Me.fraGrupo2.AppearanceCaption.Options.UseForeColor = True
        Me.fraGrupo2.Controls.Add(Me.optgrupo2)
        Me.fraGrupo2.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraGrupo2.Location = New System.Drawing.Point(560, 2)
        Me.fraGrupo2.Name = "fraGrupo2"
        Me.fraGrupo2.Size = New System.Drawing.Size(186, 146)
        Me.fraGrupo2.TabIndex = 3
        Me.fraGrupo2.Text = "Grupo 2"
        '
        'optgrupo2
        '
        Me.optgrupo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optgrupo2.EnterMoveNextControl = True
        Me.optgrupo2.Location = New System.Drawing.Point(2, 22)
        Me.optgrupo2.Name = "optgrupo2"
        Me.optgrupo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgrupo2.Properties.Appearance.Options.UseFont = True
        Me.optgrupo2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Solicitar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Solicitar (Opcional)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Solicitar (Obrigatório)")})
        Me.optgrupo2.Size = New System.Drawing.Size(182, 122)
        Me.optgrupo2.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 517)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(748, 69)
        Me.PanelControl2.TabIndex = 4
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(681, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 1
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
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(748, 150)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl8)
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 150)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(748, 150)
        Me.PanelControl3.TabIndex = 1
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.fraGrupo2)
        Me.PanelControl4.Controls.Add(Me.fraGrupo1)
        Me.PanelControl4.Controls.Add(Me.GroupControl10)
        Me.PanelControl4.Controls.Add(Me.GroupControl9)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 300)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(748, 150)
        Me.PanelControl4.TabIndex = 2
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.txtCampo1)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(372, 62)
        Me.GroupControl13.TabIndex = 0
        Me.GroupControl13.Text = "Descrição para o Campo Grupo 1"
        '
        'txtCampo1
        '
        Me.txtCampo1.EnterMoveNextControl = True
        Me.txtCampo1.Location = New System.Drawing.Point(5, 26)
        Me.txtCampo1.Name = "txtCampo1"
        Me.txtCampo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCampo1.Properties.Appearance.Options.UseFont = True
        Me.txtCampo1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCampo1.Properties.MaxLength = 20
        Me.txtCampo1.Size = New System.Drawing.Size(361, 32)
        Me.txtCampo1.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl14)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 450)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(748, 66)
        Me.PanelControl5.TabIndex = 3
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.txtCampo2)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(374, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(372, 62)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Descrição para o Campo Grupo 2"
        '
        'txtCampo2
        '
        Me.txtCampo2.EnterMoveNextControl = True
        Me.txtCampo2.Location = New System.Drawing.Point(6, 26)
        Me.txtCampo2.Name = "txtCampo2"
        Me.txtCampo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCampo2.Properties.Appearance.Options.UseFont = True
        Me.txtCampo2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCampo2.Properties.MaxLength = 20
        Me.txtCampo2.Size = New System.Drawing.Size(361, 32)
        Me.txtCampo2.TabIndex = 1
        '
        'frmClientesCampos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 586)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClientesCampos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configuração de Campos para Clientes"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optsexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optecivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optnascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optdiames.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.optendereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.optcelular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.optresidencial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.optcomercial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.optemail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.optobs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo1.ResumeLayout(False)
        CType(Me.optgrupo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraGrupo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo2.ResumeLayout(False)
        CType(Me.optgrupo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtCampo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtCampo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optsexo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optecivil As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optnascimento As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optdiames As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optendereco As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optcelular As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optresidencial As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optcomercial As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optemail As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optobs As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraGrupo1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optgrupo1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraGrupo2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optgrupo2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCampo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCampo2 As DevExpress.XtraEditors.TextEdit

End Class
