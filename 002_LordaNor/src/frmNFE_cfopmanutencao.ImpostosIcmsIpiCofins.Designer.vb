Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        optBaseNormalICMS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        optBaseNormalICMS.Size = New System.Drawing.Size(270, 32)
        optBaseNormalICMS.TabIndex = 8
        icms_s_cstreducao.EditValue = ""
        icms_s_cstreducao.EnterMoveNextControl = True
        icms_s_cstreducao.Location = New System.Drawing.Point(5, 26)
        icms_s_cstreducao.Name = "icms_s_cstreducao"
        icms_s_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_s_cstreducao.Properties.Appearance.Options.UseFont = True
        icms_s_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        icms_s_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        icms_s_cstreducao.Properties.MaxLength = 5
        icms_s_cstreducao.Size = New System.Drawing.Size(89, 24)
        icms_s_cstreducao.TabIndex = 12
        icms_s_cst.EnterMoveNextControl = True
        icms_s_cst.Location = New System.Drawing.Point(5, 26)
        icms_s_cst.Name = "icms_s_cst"
        icms_s_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_s_cst.Properties.Appearance.Options.UseFont = True
        icms_s_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        icms_s_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        icms_s_cst.Properties.MaxLength = 5
        icms_s_cst.Size = New System.Drawing.Size(89, 24)
        icms_s_cst.TabIndex = 12
        icms_s_aliquota.EnterMoveNextControl = True
        icms_s_aliquota.Location = New System.Drawing.Point(5, 26)
        icms_s_aliquota.Name = "icms_s_aliquota"
        icms_s_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_s_aliquota.Properties.Appearance.Options.UseFont = True
        icms_s_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        icms_s_aliquota.Properties.DisplayFormat.FormatString = "n2"
        icms_s_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        icms_s_aliquota.Properties.EditFormat.FormatString = "n2"
        icms_s_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        icms_s_aliquota.Properties.MaskSettings.Set("mask", "n2")
        icms_s_aliquota.Properties.MaxLength = 5
        icms_s_aliquota.Size = New System.Drawing.Size(89, 24)
        icms_s_aliquota.TabIndex = 20
        GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        GroupControl6.AppearanceCaption.Options.UseFont = True
        GroupControl6.AppearanceCaption.Options.UseForeColor = True
        GroupControl6.Controls.Add(GroupControl84)
        GroupControl6.Controls.Add(GroupControl42)
        GroupControl6.Controls.Add(GroupControl34)
        GroupControl6.Controls.Add(GroupControl51)
        GroupControl6.Controls.Add(GroupControl8)
        GroupControl6.Controls.Add(GroupControl7)
        GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        GroupControl6.Location = New System.Drawing.Point(0, 0)
        GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl6.Name = "GroupControl6"
        GroupControl6.Size = New System.Drawing.Size(894, 80)
        GroupControl6.TabIndex = 0
        GroupControl6.Text = "ICMS"
        GroupControl84.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl84.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl84.AppearanceCaption.Options.UseFont = True
        GroupControl84.AppearanceCaption.Options.UseForeColor = True
        GroupControl84.Controls.Add(txtN_cBenef)
        GroupControl84.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl84.Location = New System.Drawing.Point(722, 22)
        GroupControl84.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl84.Name = "GroupControl84"
        GroupControl84.Size = New System.Drawing.Size(170, 56)
        GroupControl84.TabIndex = 3
        GroupControl84.Text = "Código do Benefício Fiscal"
        txtN_cBenef.EditValue = ""
        txtN_cBenef.EnterMoveNextControl = True
        txtN_cBenef.Location = New System.Drawing.Point(5, 26)
        txtN_cBenef.Name = "txtN_cBenef"
        txtN_cBenef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtN_cBenef.Properties.Appearance.Options.UseFont = True
        txtN_cBenef.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtN_cBenef.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        txtN_cBenef.Properties.MaxLength = 15
        txtN_cBenef.Size = New System.Drawing.Size(160, 24)
        txtN_cBenef.TabIndex = 12
        GroupControl51.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl51.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl51.AppearanceCaption.Options.UseFont = True
        GroupControl51.AppearanceCaption.Options.UseForeColor = True
        GroupControl51.Controls.Add(icms_n_cstreducao)
        GroupControl51.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl51.Location = New System.Drawing.Point(202, 22)
        GroupControl51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl51.Name = "GroupControl51"
        GroupControl51.Size = New System.Drawing.Size(100, 56)
        GroupControl51.TabIndex = 2
        GroupControl51.Text = "CST Redução"
        icms_n_cstreducao.EditValue = ""
        icms_n_cstreducao.EnterMoveNextControl = True
        icms_n_cstreducao.Location = New System.Drawing.Point(5, 26)
        icms_n_cstreducao.Name = "icms_n_cstreducao"
        icms_n_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_n_cstreducao.Properties.Appearance.Options.UseFont = True
        icms_n_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        icms_n_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        icms_n_cstreducao.Properties.MaxLength = 5
        icms_n_cstreducao.Size = New System.Drawing.Size(89, 24)
        icms_n_cstreducao.TabIndex = 12
        GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl8.AppearanceCaption.Options.UseFont = True
        GroupControl8.AppearanceCaption.Options.UseForeColor = True
        GroupControl8.Controls.Add(icms_n_cst)
        GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl8.Location = New System.Drawing.Point(102, 22)
        GroupControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl8.Name = "GroupControl8"
        GroupControl8.Size = New System.Drawing.Size(100, 56)
        GroupControl8.TabIndex = 1
        GroupControl8.Text = "CST"
        icms_n_cst.EnterMoveNextControl = True
        icms_n_cst.Location = New System.Drawing.Point(5, 26)
        icms_n_cst.Name = "icms_n_cst"
        icms_n_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_n_cst.Properties.Appearance.Options.UseFont = True
        icms_n_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        icms_n_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        icms_n_cst.Properties.MaxLength = 5
        icms_n_cst.Size = New System.Drawing.Size(88, 24)
        icms_n_cst.TabIndex = 11
        GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl7.AppearanceCaption.Options.UseFont = True
        GroupControl7.AppearanceCaption.Options.UseForeColor = True
        GroupControl7.Controls.Add(icms_n_aliquota)
        GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl7.Location = New System.Drawing.Point(2, 22)
        GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl7.Name = "GroupControl7"
        GroupControl7.Size = New System.Drawing.Size(100, 56)
        GroupControl7.TabIndex = 0
        GroupControl7.Text = "Alíquota"
        icms_n_aliquota.EnterMoveNextControl = True
        icms_n_aliquota.Location = New System.Drawing.Point(5, 26)
        icms_n_aliquota.Name = "icms_n_aliquota"
        icms_n_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        icms_n_aliquota.Properties.Appearance.Options.UseFont = True
        icms_n_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        icms_n_aliquota.Properties.DisplayFormat.FormatString = "n2"
        icms_n_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        icms_n_aliquota.Properties.EditFormat.FormatString = "n2"
        icms_n_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        icms_n_aliquota.Properties.MaskSettings.Set("mask", "n2")
        icms_n_aliquota.Properties.MaxLength = 5
        icms_n_aliquota.Size = New System.Drawing.Size(89, 24)
        icms_n_aliquota.TabIndex = 15
        optBaseSimplesIPI.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseSimplesIPI.EnterMoveNextControl = True
        optBaseSimplesIPI.Location = New System.Drawing.Point(2, 22)
        optBaseSimplesIPI.Name = "optBaseSimplesIPI"
        optBaseSimplesIPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optBaseSimplesIPI.Properties.Appearance.Options.UseFont = True
        optBaseSimplesIPI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Apenas CST")})
        optBaseSimplesIPI.Size = New System.Drawing.Size(416, 32)
        optBaseSimplesIPI.TabIndex = 8
        GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl39.AppearanceCaption.Options.UseFont = True
        GroupControl39.AppearanceCaption.Options.UseForeColor = True
        GroupControl39.Controls.Add(optBaseNormalIPI)
        GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl39.Location = New System.Drawing.Point(302, 22)
        GroupControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl39.Name = "GroupControl39"
        GroupControl39.Size = New System.Drawing.Size(420, 56)
        GroupControl39.TabIndex = 1
        GroupControl39.Text = "Base Cálculo"
        optBaseNormalIPI.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseNormalIPI.EnterMoveNextControl = True
        optBaseNormalIPI.Location = New System.Drawing.Point(2, 22)
        optBaseNormalIPI.Name = "optBaseNormalIPI"
        optBaseNormalIPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optBaseNormalIPI.Properties.Appearance.Options.UseFont = True
        optBaseNormalIPI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Apenas CST")})
        optBaseNormalIPI.Size = New System.Drawing.Size(416, 32)
        optBaseNormalIPI.TabIndex = 8
        ipi_s_cstreducao.EditValue = ""
        ipi_s_cstreducao.EnterMoveNextControl = True
        ipi_s_cstreducao.Location = New System.Drawing.Point(5, 26)
        ipi_s_cstreducao.Name = "ipi_s_cstreducao"
        ipi_s_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_s_cstreducao.Properties.Appearance.Options.UseFont = True
        ipi_s_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        ipi_s_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        ipi_s_cstreducao.Properties.MaxLength = 5
        ipi_s_cstreducao.Size = New System.Drawing.Size(89, 24)
        ipi_s_cstreducao.TabIndex = 12
        ipi_s_cst.EnterMoveNextControl = True
        ipi_s_cst.Location = New System.Drawing.Point(5, 26)
        ipi_s_cst.Name = "ipi_s_cst"
        ipi_s_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_s_cst.Properties.Appearance.Options.UseFont = True
        ipi_s_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        ipi_s_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        ipi_s_cst.Properties.MaxLength = 5
        ipi_s_cst.Size = New System.Drawing.Size(89, 24)
        ipi_s_cst.TabIndex = 12
        ipi_s_aliquota.EnterMoveNextControl = True
        ipi_s_aliquota.Location = New System.Drawing.Point(5, 26)
        ipi_s_aliquota.Name = "ipi_s_aliquota"
        ipi_s_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_s_aliquota.Properties.Appearance.Options.UseFont = True
        ipi_s_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        ipi_s_aliquota.Properties.DisplayFormat.FormatString = "n2"
        ipi_s_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ipi_s_aliquota.Properties.EditFormat.FormatString = "n2"
        ipi_s_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ipi_s_aliquota.Properties.MaskSettings.Set("mask", "n2")
        ipi_s_aliquota.Properties.MaxLength = 5
        ipi_s_aliquota.Size = New System.Drawing.Size(89, 24)
        ipi_s_aliquota.TabIndex = 31
        GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl16.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        GroupControl16.AppearanceCaption.Options.UseFont = True
        GroupControl16.AppearanceCaption.Options.UseForeColor = True
        GroupControl16.Controls.Add(GroupControl39)
        GroupControl16.Controls.Add(GroupControl48)
        GroupControl16.Controls.Add(GroupControl17)
        GroupControl16.Controls.Add(GroupControl18)
        GroupControl16.Dock = System.Windows.Forms.DockStyle.Top
        GroupControl16.Location = New System.Drawing.Point(0, 80)
        GroupControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl16.Name = "GroupControl16"
        GroupControl16.Size = New System.Drawing.Size(894, 80)
        GroupControl16.TabIndex = 1
        GroupControl16.Text = "IPI"
        GroupControl48.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl48.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl48.AppearanceCaption.Options.UseFont = True
        GroupControl48.AppearanceCaption.Options.UseForeColor = True
        GroupControl48.Controls.Add(ipi_n_cstreducao)
        GroupControl48.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl48.Location = New System.Drawing.Point(202, 22)
        GroupControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl48.Name = "GroupControl48"
        GroupControl48.Size = New System.Drawing.Size(100, 56)
        GroupControl48.TabIndex = 2
        GroupControl48.Text = "CST Redução"
        ipi_n_cstreducao.EditValue = ""
        ipi_n_cstreducao.EnterMoveNextControl = True
        ipi_n_cstreducao.Location = New System.Drawing.Point(5, 26)
        ipi_n_cstreducao.Name = "ipi_n_cstreducao"
        ipi_n_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_n_cstreducao.Properties.Appearance.Options.UseFont = True
        ipi_n_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        ipi_n_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        ipi_n_cstreducao.Properties.MaxLength = 5
        ipi_n_cstreducao.Size = New System.Drawing.Size(89, 24)
        ipi_n_cstreducao.TabIndex = 12
        GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl17.AppearanceCaption.Options.UseFont = True
        GroupControl17.AppearanceCaption.Options.UseForeColor = True
        GroupControl17.Controls.Add(ipi_n_cst)
        GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl17.Location = New System.Drawing.Point(102, 22)
        GroupControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl17.Name = "GroupControl17"
        GroupControl17.Size = New System.Drawing.Size(100, 56)
        GroupControl17.TabIndex = 1
        GroupControl17.Text = "CST"
        ipi_n_cst.EnterMoveNextControl = True
        ipi_n_cst.Location = New System.Drawing.Point(5, 26)
        ipi_n_cst.Name = "ipi_n_cst"
        ipi_n_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_n_cst.Properties.Appearance.Options.UseFont = True
        ipi_n_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        ipi_n_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        ipi_n_cst.Properties.MaxLength = 5
        ipi_n_cst.Size = New System.Drawing.Size(88, 24)
        ipi_n_cst.TabIndex = 12
        GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl18.AppearanceCaption.Options.UseFont = True
        GroupControl18.AppearanceCaption.Options.UseForeColor = True
        GroupControl18.Controls.Add(ipi_n_aliquota)
        GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl18.Location = New System.Drawing.Point(2, 22)
        GroupControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl18.Name = "GroupControl18"
        GroupControl18.Size = New System.Drawing.Size(100, 56)
        GroupControl18.TabIndex = 0
        GroupControl18.Text = "Alíquota"
        ipi_n_aliquota.EnterMoveNextControl = True
        ipi_n_aliquota.Location = New System.Drawing.Point(5, 26)
        ipi_n_aliquota.Name = "ipi_n_aliquota"
        ipi_n_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ipi_n_aliquota.Properties.Appearance.Options.UseFont = True
        ipi_n_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        ipi_n_aliquota.Properties.DisplayFormat.FormatString = "n2"
        ipi_n_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ipi_n_aliquota.Properties.EditFormat.FormatString = "n2"
        ipi_n_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ipi_n_aliquota.Properties.MaskSettings.Set("mask", "n2")
        ipi_n_aliquota.Properties.MaxLength = 5
        ipi_n_aliquota.Size = New System.Drawing.Size(89, 24)
        ipi_n_aliquota.TabIndex = 26
        optBaseSimplesCOFINS.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseSimplesCOFINS.EnterMoveNextControl = True
        optBaseSimplesCOFINS.Location = New System.Drawing.Point(2, 22)
        optBaseSimplesCOFINS.Name = "optBaseSimplesCOFINS"
        optBaseSimplesCOFINS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optBaseSimplesCOFINS.Properties.Appearance.Options.UseFont = True
        optBaseSimplesCOFINS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        optBaseSimplesCOFINS.Size = New System.Drawing.Size(416, 32)
        optBaseSimplesCOFINS.TabIndex = 8
        GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl41.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl41.AppearanceCaption.Options.UseFont = True
        GroupControl41.AppearanceCaption.Options.UseForeColor = True
        GroupControl41.Controls.Add(optBaseNormalCOFINS)
        GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl41.Location = New System.Drawing.Point(302, 22)
        GroupControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl41.Name = "GroupControl41"
        GroupControl41.Size = New System.Drawing.Size(420, 56)
        GroupControl41.TabIndex = 1
        GroupControl41.Text = "Base Cálculo"
        optBaseNormalCOFINS.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseNormalCOFINS.EnterMoveNextControl = True
        optBaseNormalCOFINS.Location = New System.Drawing.Point(2, 22)
        optBaseNormalCOFINS.Name = "optBaseNormalCOFINS"
        optBaseNormalCOFINS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optBaseNormalCOFINS.Properties.Appearance.Options.UseFont = True
        optBaseNormalCOFINS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        optBaseNormalCOFINS.Size = New System.Drawing.Size(416, 32)
        optBaseNormalCOFINS.TabIndex = 8
        cofins_s_cstreducao.EditValue = ""
        cofins_s_cstreducao.EnterMoveNextControl = True
        cofins_s_cstreducao.Location = New System.Drawing.Point(5, 26)
        cofins_s_cstreducao.Name = "cofins_s_cstreducao"
        cofins_s_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_s_cstreducao.Properties.Appearance.Options.UseFont = True
        cofins_s_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cofins_s_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        cofins_s_cstreducao.Properties.MaxLength = 5
        cofins_s_cstreducao.Size = New System.Drawing.Size(89, 24)
        cofins_s_cstreducao.TabIndex = 12
        cofins_s_cst.EnterMoveNextControl = True
        cofins_s_cst.Location = New System.Drawing.Point(5, 26)
        cofins_s_cst.Name = "cofins_s_cst"
        cofins_s_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_s_cst.Properties.Appearance.Options.UseFont = True
        cofins_s_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cofins_s_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        cofins_s_cst.Properties.MaxLength = 5
        cofins_s_cst.Size = New System.Drawing.Size(89, 24)
        cofins_s_cst.TabIndex = 12
        cofins_s_aliquota.EnterMoveNextControl = True
        cofins_s_aliquota.Location = New System.Drawing.Point(5, 26)
        cofins_s_aliquota.Name = "cofins_s_aliquota"
        cofins_s_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_s_aliquota.Properties.Appearance.Options.UseFont = True
        cofins_s_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        cofins_s_aliquota.Properties.DisplayFormat.FormatString = "n2"
        cofins_s_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        cofins_s_aliquota.Properties.EditFormat.FormatString = "n2"
        cofins_s_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        cofins_s_aliquota.Properties.MaskSettings.Set("mask", "n2")
        cofins_s_aliquota.Properties.MaxLength = 5
        cofins_s_aliquota.Size = New System.Drawing.Size(89, 24)
        cofins_s_aliquota.TabIndex = 54
        GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        GroupControl23.AppearanceCaption.Options.UseFont = True
        GroupControl23.AppearanceCaption.Options.UseForeColor = True
        GroupControl23.Controls.Add(GroupControl41)
        GroupControl23.Controls.Add(GroupControl46)
        GroupControl23.Controls.Add(GroupControl24)
        GroupControl23.Controls.Add(GroupControl25)
        GroupControl23.Dock = System.Windows.Forms.DockStyle.Top
        GroupControl23.Location = New System.Drawing.Point(0, 240)
        GroupControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl23.Name = "GroupControl23"
        GroupControl23.Size = New System.Drawing.Size(894, 80)
        GroupControl23.TabIndex = 3
        GroupControl23.Text = "COFINS"
        GroupControl46.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl46.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl46.AppearanceCaption.Options.UseFont = True
        GroupControl46.AppearanceCaption.Options.UseForeColor = True
        GroupControl46.Controls.Add(cofins_n_cstreducao)
        GroupControl46.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl46.Location = New System.Drawing.Point(202, 22)
        GroupControl46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl46.Name = "GroupControl46"
        GroupControl46.Size = New System.Drawing.Size(100, 56)
        GroupControl46.TabIndex = 2
        GroupControl46.Text = "CST Redução"
        cofins_n_cstreducao.EditValue = ""
        cofins_n_cstreducao.EnterMoveNextControl = True
        cofins_n_cstreducao.Location = New System.Drawing.Point(5, 26)
        cofins_n_cstreducao.Name = "cofins_n_cstreducao"
        cofins_n_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_n_cstreducao.Properties.Appearance.Options.UseFont = True
        cofins_n_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cofins_n_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        cofins_n_cstreducao.Properties.MaxLength = 5
        cofins_n_cstreducao.Size = New System.Drawing.Size(89, 24)
        cofins_n_cstreducao.TabIndex = 12
        GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl24.AppearanceCaption.Options.UseFont = True
        GroupControl24.AppearanceCaption.Options.UseForeColor = True
        GroupControl24.Controls.Add(cofins_n_cst)
        GroupControl24.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl24.Location = New System.Drawing.Point(102, 22)
        GroupControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl24.Name = "GroupControl24"
        GroupControl24.Size = New System.Drawing.Size(100, 56)
        GroupControl24.TabIndex = 1
        GroupControl24.Text = "CST"
        cofins_n_cst.EnterMoveNextControl = True
        cofins_n_cst.Location = New System.Drawing.Point(5, 26)
        cofins_n_cst.Name = "cofins_n_cst"
        cofins_n_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_n_cst.Properties.Appearance.Options.UseFont = True
        cofins_n_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cofins_n_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        cofins_n_cst.Properties.MaxLength = 5
        cofins_n_cst.Size = New System.Drawing.Size(88, 24)
        cofins_n_cst.TabIndex = 12
        GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl25.AppearanceCaption.Options.UseFont = True
        GroupControl25.AppearanceCaption.Options.UseForeColor = True
        GroupControl25.Controls.Add(cofins_n_aliquota)
        GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl25.Location = New System.Drawing.Point(2, 22)
        GroupControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl25.Name = "GroupControl25"
        GroupControl25.Size = New System.Drawing.Size(100, 56)
        GroupControl25.TabIndex = 0
        GroupControl25.Text = "Alíquota"
        cofins_n_aliquota.EnterMoveNextControl = True
        cofins_n_aliquota.Location = New System.Drawing.Point(5, 26)
        cofins_n_aliquota.Name = "cofins_n_aliquota"
        cofins_n_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cofins_n_aliquota.Properties.Appearance.Options.UseFont = True
        cofins_n_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        cofins_n_aliquota.Properties.DisplayFormat.FormatString = "n2"
        cofins_n_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        cofins_n_aliquota.Properties.EditFormat.FormatString = "n2"
        cofins_n_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        cofins_n_aliquota.Properties.MaskSettings.Set("mask", "n2")
        cofins_n_aliquota.Properties.MaxLength = 5
        cofins_n_aliquota.Size = New System.Drawing.Size(89, 24)
        cofins_n_aliquota.TabIndex = 49
        optBaseSimplesPIS.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseSimplesPIS.EnterMoveNextControl = True
        optBaseSimplesPIS.Location = New System.Drawing.Point(2, 22)
        optBaseSimplesPIS.Name = "optBaseSimplesPIS"
        optBaseSimplesPIS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optBaseSimplesPIS.Properties.Appearance.Options.UseFont = True
        optBaseSimplesPIS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        optBaseSimplesPIS.Size = New System.Drawing.Size(416, 32)
        optBaseSimplesPIS.TabIndex = 8
        GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl37.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        GroupControl37.AppearanceCaption.Options.UseFont = True
        GroupControl37.AppearanceCaption.Options.UseForeColor = True
        GroupControl37.Controls.Add(optBaseNormalPIS)
        GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        GroupControl37.Location = New System.Drawing.Point(302, 22)
        GroupControl37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupControl37.Name = "GroupControl37"
        GroupControl37.Size = New System.Drawing.Size(420, 56)
        GroupControl37.TabIndex = 1
        GroupControl37.Text = "Base Cálculo"
        optBaseNormalPIS.Dock = System.Windows.Forms.DockStyle.Fill
        optBaseNormalPIS.EnterMoveNextControl = True
        optBaseNormalPIS.Location = New System.Drawing.Point(2, 22)
        optBaseNormalPIS.Name = "optBaseNormalPIS"
        optBaseNormalPIS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
