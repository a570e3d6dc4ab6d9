Partial Public Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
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
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtFTP_caminho.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_caminho.Properties.MaxLength = 200
        Me.txtFTP_caminho.Size = New System.Drawing.Size(674, 24)
        Me.txtFTP_caminho.TabIndex = 4
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl16.Controls.Add(Me.optCompactar)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl16.Location = New System.Drawing.Point(680, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(195, 49)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Compactar Imagem"
        '
        'optCompactar
        '
        Me.optCompactar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCompactar.Location = New System.Drawing.Point(2, 22)
        Me.optCompactar.Name = "optCompactar"
        Me.optCompactar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCompactar.Properties.Appearance.Options.UseFont = True
        Me.optCompactar.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optCompactar.Size = New System.Drawing.Size(191, 25)
        Me.optCompactar.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl12)
        Me.PanelControl1.Controls.Add(Me.GroupControl13)
        Me.PanelControl1.Controls.Add(Me.GroupControl14)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(877, 51)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl12.Controls.Add(Me.txtFTP_senha)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(680, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(195, 47)
        Me.GroupControl12.TabIndex = 2
        Me.GroupControl12.Text = "Senha"
        '
        'txtFTP_senha
        '
        Me.txtFTP_senha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_senha.EditValue = ""
        Me.txtFTP_senha.EnterMoveNextControl = True
        Me.txtFTP_senha.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_senha.Name = "txtFTP_senha"
        Me.txtFTP_senha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_senha.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_senha.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_senha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_senha.Properties.MaxLength = 20
        Me.txtFTP_senha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTP_senha.Size = New System.Drawing.Size(191, 24)
        Me.txtFTP_senha.TabIndex = 4
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl13.Controls.Add(Me.txtFTP_usuario)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(380, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(300, 47)
        Me.GroupControl13.TabIndex = 1
        Me.GroupControl13.Text = "Usuário"
        '
        'txtFTP_usuario
        '
        Me.txtFTP_usuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_usuario.EditValue = ""
        Me.txtFTP_usuario.EnterMoveNextControl = True
        Me.txtFTP_usuario.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_usuario.Name = "txtFTP_usuario"
        Me.txtFTP_usuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_usuario.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_usuario.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_usuario.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_usuario.Properties.MaxLength = 50
        Me.txtFTP_usuario.Size = New System.Drawing.Size(296, 24)
        Me.txtFTP_usuario.TabIndex = 4
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl14.Controls.Add(Me.txtFTP_host)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(378, 47)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "Host"
        '
        'txtFTP_host
        '
        Me.txtFTP_host.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFTP_host.EditValue = ""
        Me.txtFTP_host.EnterMoveNextControl = True
        Me.txtFTP_host.Location = New System.Drawing.Point(2, 22)
        Me.txtFTP_host.Name = "txtFTP_host"
        Me.txtFTP_host.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFTP_host.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFTP_host.Properties.Appearance.Options.UseFont = True
        Me.txtFTP_host.Properties.Appearance.Options.UseForeColor = True
        Me.txtFTP_host.Properties.MaxLength = 50
        Me.txtFTP_host.Size = New System.Drawing.Size(374, 24)
        Me.txtFTP_host.TabIndex = 4
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl17)
        Me.PanelControl4.Controls.Add(Me.GroupControl18)
        Me.PanelControl4.Controls.Add(Me.GroupControl19)
        Me.PanelControl4.Controls.Add(Me.GroupControl20)
        Me.PanelControl4.Controls.Add(Me.GroupControl21)
        Me.PanelControl4.Controls.Add(Me.GroupControl22)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(877, 53)
        Me.PanelControl4.TabIndex = 0
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl17.Controls.Add(Me.txtGarantia)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl17.Location = New System.Drawing.Point(612, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(263, 49)
        Me.GroupControl17.TabIndex = 5
        Me.GroupControl17.Text = "Descrição Garantia"
        '
        'txtGarantia
        '
        Me.txtGarantia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGarantia.EditValue = ""
        Me.txtGarantia.EnterMoveNextControl = True
        Me.txtGarantia.Location = New System.Drawing.Point(2, 22)
        Me.txtGarantia.Name = "txtGarantia"
        Me.txtGarantia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGarantia.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGarantia.Properties.Appearance.Options.UseFont = True
        Me.txtGarantia.Properties.Appearance.Options.UseForeColor = True
        Me.txtGarantia.Properties.MaxLength = 100
        Me.txtGarantia.Size = New System.Drawing.Size(259, 26)
        Me.txtGarantia.TabIndex = 2
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl18.Controls.Add(Me.spGarantia)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(491, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl18.TabIndex = 4
        Me.GroupControl18.Text = "Garantia (Meses)"
        '
        'spGarantia
        '
        Me.spGarantia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spGarantia.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spGarantia.EnterMoveNextControl = True
        Me.spGarantia.Location = New System.Drawing.Point(2, 22)
        Me.spGarantia.Name = "spGarantia"
        Me.spGarantia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spGarantia.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spGarantia.Properties.Appearance.Options.UseFont = True
        Me.spGarantia.Properties.Appearance.Options.UseForeColor = True
        Me.spGarantia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spGarantia.Properties.DisplayFormat.FormatString = "n0"
        Me.spGarantia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spGarantia.Properties.EditFormat.FormatString = "n0"
        Me.spGarantia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spGarantia.Properties.Mask.EditMask = "n0"
        Me.spGarantia.Properties.MaxLength = 2
        Me.spGarantia.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spGarantia.Size = New System.Drawing.Size(117, 26)
        Me.spGarantia.TabIndex = 6
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl19.Controls.Add(Me.spPeso)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(376, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(115, 49)
        Me.GroupControl19.TabIndex = 3
        Me.GroupControl19.Text = "Peso (gramas)"
        '
        'spPeso
        '
        Me.spPeso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spPeso.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spPeso.EnterMoveNextControl = True
        Me.spPeso.Location = New System.Drawing.Point(2, 22)
        Me.spPeso.Name = "spPeso"
        Me.spPeso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spPeso.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spPeso.Properties.Appearance.Options.UseFont = True
        Me.spPeso.Properties.Appearance.Options.UseForeColor = True
        Me.spPeso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spPeso.Properties.DisplayFormat.FormatString = "n0"
        Me.spPeso.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeso.Properties.EditFormat.FormatString = "n0"
        Me.spPeso.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPeso.Properties.Mask.EditMask = "n0"
        Me.spPeso.Properties.MaxLength = 5
        Me.spPeso.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.spPeso.Size = New System.Drawing.Size(111, 26)
        Me.spPeso.TabIndex = 6
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl20.Controls.Add(Me.spAltura)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(255, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl20.TabIndex = 2
        Me.GroupControl20.Text = "Altura (cm)"
        '
        'spAltura
        '
        Me.spAltura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spAltura.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spAltura.EnterMoveNextControl = True
        Me.spAltura.Location = New System.Drawing.Point(2, 22)
        Me.spAltura.Name = "spAltura"
        Me.spAltura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spAltura.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spAltura.Properties.Appearance.Options.UseFont = True
        Me.spAltura.Properties.Appearance.Options.UseForeColor = True
        Me.spAltura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spAltura.Properties.DisplayFormat.FormatString = "n0"
        Me.spAltura.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAltura.Properties.EditFormat.FormatString = "n0"
        Me.spAltura.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spAltura.Properties.Mask.EditMask = "n0"
        Me.spAltura.Properties.MaxLength = 3
        Me.spAltura.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spAltura.Size = New System.Drawing.Size(117, 26)
        Me.spAltura.TabIndex = 6
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl21.Controls.Add(Me.spLargura)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(134, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl21.TabIndex = 1
        Me.GroupControl21.Text = "Largura (cm)"
        '
        'spLargura
        '
        Me.spLargura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spLargura.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spLargura.EnterMoveNextControl = True
        Me.spLargura.Location = New System.Drawing.Point(2, 22)
        Me.spLargura.Name = "spLargura"
        Me.spLargura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spLargura.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spLargura.Properties.Appearance.Options.UseFont = True
        Me.spLargura.Properties.Appearance.Options.UseForeColor = True
        Me.spLargura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spLargura.Properties.DisplayFormat.FormatString = "n0"
        Me.spLargura.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spLargura.Properties.EditFormat.FormatString = "n0"
        Me.spLargura.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spLargura.Properties.Mask.EditMask = "n0"
        Me.spLargura.Properties.MaxLength = 3
        Me.spLargura.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spLargura.Size = New System.Drawing.Size(117, 26)
        Me.spLargura.TabIndex = 6
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl22.Controls.Add(Me.spComprimento)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(132, 49)
        Me.GroupControl22.TabIndex = 0
        Me.GroupControl22.Text = "Comprimento (cm)"
        '
        'spComprimento
        '
        Me.spComprimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spComprimento.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spComprimento.EnterMoveNextControl = True
        Me.spComprimento.Location = New System.Drawing.Point(2, 22)
        Me.spComprimento.Name = "spComprimento"
        Me.spComprimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spComprimento.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spComprimento.Properties.Appearance.Options.UseFont = True
        Me.spComprimento.Properties.Appearance.Options.UseForeColor = True
        Me.spComprimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spComprimento.Properties.DisplayFormat.FormatString = "n0"
        Me.spComprimento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spComprimento.Properties.EditFormat.FormatString = "n0"
        Me.spComprimento.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spComprimento.Properties.Mask.EditMask = "n0"
        Me.spComprimento.Properties.MaxLength = 3
        Me.spComprimento.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spComprimento.Size = New System.Drawing.Size(128, 26)
        Me.spComprimento.TabIndex = 5
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl23.Controls.Add(Me.GroupControl52)
        Me.GroupControl23.Controls.Add(Me.GroupControl45)
        Me.GroupControl23.Controls.Add(Me.GroupControl25)
        Me.GroupControl23.Controls.Add(Me.PanelControl8)
        Me.GroupControl23.Controls.Add(Me.PanelControl4)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl23.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(881, 240)
        Me.GroupControl23.TabIndex = 0
        Me.GroupControl23.Text = "Padrão para Produtos"
        '
        'GroupControl52
        '
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl52.Controls.Add(Me.optconverter_kg)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl52.Location = New System.Drawing.Point(257, 188)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(357, 50)
        Me.GroupControl52.TabIndex = 6
        Me.GroupControl52.Text = "Converter Gramas para Kg ao enviar produto para catálogo"
        '
        'optconverter_kg
        '
        Me.optconverter_kg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optconverter_kg.Location = New System.Drawing.Point(2, 22)
        Me.optconverter_kg.Name = "optconverter_kg"
        Me.optconverter_kg.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optconverter_kg.Properties.Appearance.Options.UseFont = True
        Me.optconverter_kg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optconverter_kg.Size = New System.Drawing.Size(353, 26)
        Me.optconverter_kg.TabIndex = 5
        '
        'GroupControl45
        '
        Me.GroupControl45.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl45.AppearanceCaption.Options.UseFont = True
        Me.GroupControl45.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl45.Controls.Add(Me.optigualarprecos)
        Me.GroupControl45.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl45.Location = New System.Drawing.Point(2, 188)
        Me.GroupControl45.Name = "GroupControl45"
        Me.GroupControl45.Size = New System.Drawing.Size(255, 50)
        Me.GroupControl45.TabIndex = 5
        Me.GroupControl45.Text = "Preço Marketplace = Preço LordaNor"
        '
        'optigualarprecos
        '
        Me.optigualarprecos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optigualarprecos.Location = New System.Drawing.Point(2, 22)
        Me.optigualarprecos.Name = "optigualarprecos"
        Me.optigualarprecos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optigualarprecos.Properties.Appearance.Options.UseFont = True
        Me.optigualarprecos.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optigualarprecos.Size = New System.Drawing.Size(251, 26)
        Me.optigualarprecos.TabIndex = 5
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl25.Controls.Add(Me.optPadraoDescricao)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl25.Location = New System.Drawing.Point(2, 128)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(877, 60)
        Me.GroupControl25.TabIndex = 2
        Me.GroupControl25.Text = "Montagem da Descrição Inicial"
        '
        'optPadraoDescricao
        '
        Me.optPadraoDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPadraoDescricao.Location = New System.Drawing.Point(2, 22)
        Me.optPadraoDescricao.Name = "optPadraoDescricao"
        Me.optPadraoDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPadraoDescricao.Properties.Appearance.Options.UseFont = True
        Me.optPadraoDescricao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Categoria/Gênero/Marca/Modelo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Categoria/Genero/Marca"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Modelo")})
        Me.optPadraoDescricao.Size = New System.Drawing.Size(873, 36)
        Me.optPadraoDescricao.TabIndex = 3
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl44)
        Me.PanelControl8.Controls.Add(Me.GroupControl43)
        Me.PanelControl8.Controls.Add(Me.GroupControl38)
        Me.PanelControl8.Controls.Add(Me.GroupControl33)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 75)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(877, 53)
        Me.PanelControl8.TabIndex = 1
        '
        'GroupControl44
        '
        Me.GroupControl44.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl44.AppearanceCaption.Options.UseFont = True
        Me.GroupControl44.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl44.Controls.Add(Me.optSkuAntigo)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl44.Location = New System.Drawing.Point(612, 2)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(263, 49)
        Me.GroupControl44.TabIndex = 4
        Me.GroupControl44.Text = "Usar SKU Antigo para o Filho"
        '
        'optSkuAntigo
        '
        Me.optSkuAntigo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSkuAntigo.Location = New System.Drawing.Point(2, 22)
        Me.optSkuAntigo.Name = "optSkuAntigo"
        Me.optSkuAntigo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSkuAntigo.Properties.Appearance.Options.UseFont = True
        Me.optSkuAntigo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optSkuAntigo.Size = New System.Drawing.Size(259, 25)
        Me.optSkuAntigo.TabIndex = 5
        '
        'GroupControl43
        '
        Me.GroupControl43.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl43.AppearanceCaption.Options.UseFont = True
        Me.GroupControl43.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl43.Controls.Add(Me.optMargemDiferenciada)
        Me.GroupControl43.Controls.Add(Me.spMargemDiferenciada)
        Me.GroupControl43.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl43.Location = New System.Drawing.Point(255, 2)
        Me.GroupControl43.Name = "GroupControl43"
        Me.GroupControl43.Size = New System.Drawing.Size(357, 49)
        Me.GroupControl43.TabIndex = 2
        Me.GroupControl43.Text = "Margem Segurança Diferenciada para Loja Virtual"
        '
        'optMargemDiferenciada
        '
        Me.optMargemDiferenciada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optMargemDiferenciada.Location = New System.Drawing.Point(2, 22)
        Me.optMargemDiferenciada.Name = "optMargemDiferenciada"
        Me.optMargemDiferenciada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMargemDiferenciada.Properties.Appearance.Options.UseFont = True
        Me.optMargemDiferenciada.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não Usar"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optMargemDiferenciada.Size = New System.Drawing.Size(234, 25)
        Me.optMargemDiferenciada.TabIndex = 5
        '
        'spMargemDiferenciada
        '
        Me.spMargemDiferenciada.Dock = System.Windows.Forms.DockStyle.Right
        Me.spMargemDiferenciada.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMargemDiferenciada.Location = New System.Drawing.Point(236, 22)
        Me.spMargemDiferenciada.Name = "spMargemDiferenciada"
        Me.spMargemDiferenciada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spMargemDiferenciada.Properties.Appearance.Options.UseFont = True
        Me.spMargemDiferenciada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spMargemDiferenciada.Properties.DisplayFormat.FormatString = "n0"
        Me.spMargemDiferenciada.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemDiferenciada.Properties.EditFormat.FormatString = "n0"
        Me.spMargemDiferenciada.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spMargemDiferenciada.Properties.Mask.EditMask = "n0"
        Me.spMargemDiferenciada.Properties.MaxLength = 2
        Me.spMargemDiferenciada.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spMargemDiferenciada.Size = New System.Drawing.Size(119, 26)
        Me.spMargemDiferenciada.TabIndex = 1
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl38.Controls.Add(Me.spManuseio)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(134, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(121, 49)
        Me.GroupControl38.TabIndex = 1
        Me.GroupControl38.Text = "Manuseio (Dias)"
        '
        'spManuseio
        '
        Me.spManuseio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spManuseio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spManuseio.EnterMoveNextControl = True
        Me.spManuseio.Location = New System.Drawing.Point(2, 22)
        Me.spManuseio.Name = "spManuseio"
        Me.spManuseio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spManuseio.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.spManuseio.Properties.Appearance.Options.UseFont = True
        Me.spManuseio.Properties.Appearance.Options.UseForeColor = True
        Me.spManuseio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spManuseio.Properties.DisplayFormat.FormatString = "n0"
        Me.spManuseio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spManuseio.Properties.EditFormat.FormatString = "n0"
        Me.spManuseio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spManuseio.Properties.Mask.EditMask = "n0"
        Me.spManuseio.Properties.MaxLength = 2
        Me.spManuseio.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spManuseio.Size = New System.Drawing.Size(117, 26)
        Me.spManuseio.TabIndex = 6
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl33.Controls.Add(Me.SpinEdit1)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(132, 49)
        Me.GroupControl33.TabIndex = 0
        Me.GroupControl33.Text = "Margem Segurança"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(128, 26)
        Me.SpinEdit1.TabIndex = 1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(101, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(883, 661)
        Me.XtraTabControl1.TabIndex = 23
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl47)
        Me.XtraTabPage1.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl23)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(881, 632)
        Me.XtraTabPage1.Text = "Geral"
        '
        'GroupControl47
        '
        Me.GroupControl47.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl47.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl47.AppearanceCaption.Options.UseFont = True
        Me.GroupControl47.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl47.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl47.Controls.Add(Me.PanelControl13)
        Me.GroupControl47.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl47.Location = New System.Drawing.Point(0, 504)
        Me.GroupControl47.Name = "GroupControl47"
        Me.GroupControl47.Size = New System.Drawing.Size(881, 80)
        Me.GroupControl47.TabIndex = 5
        Me.GroupControl47.Text = "Procedimentos Loja"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.GroupControl49)
        Me.PanelControl13.Controls.Add(Me.GroupControl54)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(877, 56)
        Me.PanelControl13.TabIndex = 2
    End Sub

End Class
