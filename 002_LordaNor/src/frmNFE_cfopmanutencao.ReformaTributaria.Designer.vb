Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject49 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject50 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject51 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject52 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        CType(Me.GroupControl122, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl122.SuspendLayout()
        CType(Me.GroupControl123, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl123.SuspendLayout()
        CType(Me.txtSub_cBenef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl124.SuspendLayout()
        CType(Me.optICMSTabelaSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl125.SuspendLayout()
        CType(Me.optBaseSubICMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl126, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl126.SuspendLayout()
        CType(Me.icms_sub_cstreducao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl127, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl127.SuspendLayout()
        CType(Me.icms_sub_cst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl128, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl128.SuspendLayout()
        CType(Me.icms_sub_aliquota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.optIBPTSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs4Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs3Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs2Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs1Sub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl80.SuspendLayout()
        CType(Me.calaliquotaCBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl79.SuspendLayout()
        CType(Me.calaliquotaIBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl52.SuspendLayout()
        CType(Me.txtIBSCBS_ClassTrib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl81.SuspendLayout()
        CType(Me.txtIBSCBS_CST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.GroupControl83, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl83.SuspendLayout()
        CType(Me.optexibir_IBSCBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl82, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl82.SuspendLayout()
        CType(Me.optexibir_CSTReforma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.optN_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.optS_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.optSub_excluirbasePisCofins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl122
        '
        Me.GroupControl122.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl122.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl122.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl122.Name = "GroupControl122"
        Me.GroupControl122.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl122.TabIndex = 0
        Me.GroupControl122.Text = "ICMS"
        '
        'GroupControl123
        '
        Me.GroupControl123.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl123.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl123.AppearanceCaption.Options.UseFont = True
        Me.GroupControl123.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl123.Controls.Add(Me.txtSub_cBenef)
        Me.GroupControl123.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl123.Location = New System.Drawing.Point(722, 22)
        Me.GroupControl123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl123.Name = "GroupControl123"
        Me.GroupControl123.Size = New System.Drawing.Size(170, 56)
        Me.GroupControl123.TabIndex = 3
        Me.GroupControl123.Text = "Código do Benefício Fiscal"
        '
        'txtSub_cBenef
        '
        Me.txtSub_cBenef.EditValue = ""
        Me.txtSub_cBenef.EnterMoveNextControl = True
        Me.txtSub_cBenef.Location = New System.Drawing.Point(5, 26)
        Me.txtSub_cBenef.Name = "txtSub_cBenef"
        Me.txtSub_cBenef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSub_cBenef.Properties.Appearance.Options.UseFont = True
        Me.txtSub_cBenef.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSub_cBenef.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtSub_cBenef.Properties.MaxLength = 15
        Me.txtSub_cBenef.Size = New System.Drawing.Size(160, 24)
        Me.txtSub_cBenef.TabIndex = 13
        '
        'GroupControl124
        '
        Me.GroupControl124.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl124.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl124.AppearanceCaption.Options.UseFont = True
        Me.GroupControl124.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl124.Controls.Add(Me.optICMSTabelaSub)
        Me.GroupControl124.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl124.Location = New System.Drawing.Point(576, 22)
        Me.GroupControl124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl124.Name = "GroupControl124"
        Me.GroupControl124.Size = New System.Drawing.Size(146, 56)
        Me.GroupControl124.TabIndex = 2
        Me.GroupControl124.Text = "Usar Tabela do ICMS"
        '
        'optICMSTabelaSub
        '
        Me.optICMSTabelaSub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optICMSTabelaSub.EnterMoveNextControl = True
        Me.optICMSTabelaSub.Location = New System.Drawing.Point(2, 22)
        Me.optICMSTabelaSub.Name = "optICMSTabelaSub"
        Me.optICMSTabelaSub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optICMSTabelaSub.Properties.Appearance.Options.UseFont = True
        Me.optICMSTabelaSub.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
        Me.optICMSTabelaSub.Size = New System.Drawing.Size(142, 32)
        Me.optICMSTabelaSub.TabIndex = 8
        '
        'GroupControl125
        '
        Me.GroupControl125.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl125.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl125.AppearanceCaption.Options.UseFont = True
        Me.GroupControl125.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl125.Controls.Add(Me.optBaseSubICMS)
        Me.GroupControl125.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl125.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl125.Name = "GroupControl125"
        Me.GroupControl125.Size = New System.Drawing.Size(274, 56)
        Me.GroupControl125.TabIndex = 1
        Me.GroupControl125.Text = "Base de Cálculo"
        '
        'optBaseSubICMS
        '
        Me.optBaseSubICMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseSubICMS.EnterMoveNextControl = True
        Me.optBaseSubICMS.Location = New System.Drawing.Point(2, 22)
        Me.optBaseSubICMS.Name = "optBaseSubICMS"
        Me.optBaseSubICMS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseSubICMS.Properties.Appearance.Options.UseFont = True
        Me.optBaseSubICMS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        Me.optBaseSubICMS.Size = New System.Drawing.Size(270, 32)
        Me.optBaseSubICMS.TabIndex = 8
        '
        'GroupControl126
        '
        Me.GroupControl126.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl126.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl126.AppearanceCaption.Options.UseFont = True
        Me.GroupControl126.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl126.Controls.Add(Me.icms_sub_cstreducao)
        Me.GroupControl126.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl126.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl126.Name = "GroupControl126"
        Me.GroupControl126.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl126.TabIndex = 2
        Me.GroupControl126.Text = "CST Redução"
        '
        'icms_sub_cstreducao
        '
        Me.icms_sub_cstreducao.EditValue = ""
        Me.icms_sub_cstreducao.EnterMoveNextControl = True
        Me.icms_sub_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.icms_sub_cstreducao.Name = "icms_sub_cstreducao"
        Me.icms_sub_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icms_sub_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.icms_sub_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.icms_sub_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.icms_sub_cstreducao.Properties.MaxLength = 5
        Me.icms_sub_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.icms_sub_cstreducao.TabIndex = 12
        '
        'GroupControl127
        '
        Me.GroupControl127.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl127.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl127.AppearanceCaption.Options.UseFont = True
        Me.GroupControl127.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl127.Controls.Add(Me.icms_sub_cst)
        Me.GroupControl127.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl127.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl127.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl127.Name = "GroupControl127"
        Me.GroupControl127.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl127.TabIndex = 1
        Me.GroupControl127.Text = "CST"
        '
        'icms_sub_cst
        '
        Me.icms_sub_cst.EnterMoveNextControl = True
        Me.icms_sub_cst.Location = New System.Drawing.Point(5, 26)
        Me.icms_sub_cst.Name = "icms_sub_cst"
        Me.icms_sub_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icms_sub_cst.Properties.Appearance.Options.UseFont = True
        Me.icms_sub_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.icms_sub_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.icms_sub_cst.Properties.MaxLength = 5
        Me.icms_sub_cst.Size = New System.Drawing.Size(89, 24)
        Me.icms_sub_cst.TabIndex = 12
        '
        'GroupControl128
        '
        Me.GroupControl128.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl128.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl128.AppearanceCaption.Options.UseFont = True
        Me.GroupControl128.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl128.Controls.Add(Me.icms_sub_aliquota)
        Me.GroupControl128.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl128.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl128.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl128.Name = "GroupControl128"
        Me.GroupControl128.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl128.TabIndex = 0
        Me.GroupControl128.Text = "Alíquota"
        '
        'icms_sub_aliquota
        '
        Me.icms_sub_aliquota.EnterMoveNextControl = True
        Me.icms_sub_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.icms_sub_aliquota.Name = "icms_sub_aliquota"
        Me.icms_sub_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.icms_sub_aliquota.Properties.Appearance.Options.UseFont = True
        Me.icms_sub_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.icms_sub_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.icms_sub_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.icms_sub_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.icms_sub_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.icms_sub_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.icms_sub_aliquota.Properties.MaxLength = 5
        Me.icms_sub_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.icms_sub_aliquota.TabIndex = 20
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(894, 322)
        Me.XtraTabPage10.Text = "Observações"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.GroupControl12)
        Me.GroupControl5.Controls.Add(Me.txtObs4Sub)
        Me.GroupControl5.Controls.Add(Me.txtObs3Sub)
        Me.GroupControl5.Controls.Add(Me.txtObs2Sub)
        Me.GroupControl5.Controls.Add(Me.txtObs1Sub)
        Me.GroupControl5.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar do Regime Normal", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl5.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(894, 322)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Observações Padronizadas"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.optIBPTSub)
        Me.GroupControl12.Location = New System.Drawing.Point(5, 147)
        Me.GroupControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(884, 58)
        Me.GroupControl12.TabIndex = 4
        Me.GroupControl12.Text = "Exibir Cálculo de Impostos IBPT nas Informações Complementares"
        '
        'optIBPTSub
        '
        Me.optIBPTSub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optIBPTSub.EnterMoveNextControl = True
        Me.optIBPTSub.Location = New System.Drawing.Point(2, 22)
        Me.optIBPTSub.Name = "optIBPTSub"
        Me.optIBPTSub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIBPTSub.Properties.Appearance.Options.UseFont = True
        Me.optIBPTSub.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optIBPTSub.Size = New System.Drawing.Size(880, 34)
        Me.optIBPTSub.TabIndex = 1
        '
        'txtObs4Sub
        '
        Me.txtObs4Sub.EditValue = ""
        Me.txtObs4Sub.EnterMoveNextControl = True
        Me.txtObs4Sub.Location = New System.Drawing.Point(5, 116)
        Me.txtObs4Sub.Name = "txtObs4Sub"
        Me.txtObs4Sub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs4Sub.Properties.Appearance.Options.UseFont = True
        Me.txtObs4Sub.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs4Sub.Properties.MaxLength = 100
        Me.txtObs4Sub.Size = New System.Drawing.Size(884, 26)
        Me.txtObs4Sub.TabIndex = 3
        '
        'txtObs3Sub
        '
        Me.txtObs3Sub.EditValue = ""
        Me.txtObs3Sub.EnterMoveNextControl = True
        Me.txtObs3Sub.Location = New System.Drawing.Point(5, 86)
        Me.txtObs3Sub.Name = "txtObs3Sub"
        Me.txtObs3Sub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs3Sub.Properties.Appearance.Options.UseFont = True
        Me.txtObs3Sub.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs3Sub.Properties.MaxLength = 100
        Me.txtObs3Sub.Size = New System.Drawing.Size(884, 26)
        Me.txtObs3Sub.TabIndex = 2
        '
        'txtObs2Sub
        '
        Me.txtObs2Sub.EditValue = ""
        Me.txtObs2Sub.EnterMoveNextControl = True
        Me.txtObs2Sub.Location = New System.Drawing.Point(5, 56)
        Me.txtObs2Sub.Name = "txtObs2Sub"
        Me.txtObs2Sub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs2Sub.Properties.Appearance.Options.UseFont = True
        Me.txtObs2Sub.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs2Sub.Properties.MaxLength = 100
        Me.txtObs2Sub.Size = New System.Drawing.Size(884, 26)
        Me.txtObs2Sub.TabIndex = 1
        '
        'txtObs1Sub
        '
        Me.txtObs1Sub.EditValue = ""
        Me.txtObs1Sub.EnterMoveNextControl = True
        Me.txtObs1Sub.Location = New System.Drawing.Point(5, 26)
        Me.txtObs1Sub.Name = "txtObs1Sub"
        Me.txtObs1Sub.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs1Sub.Properties.Appearance.Options.UseFont = True
        Me.txtObs1Sub.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs1Sub.Properties.MaxLength = 100
        Me.txtObs1Sub.Size = New System.Drawing.Size(884, 26)
        Me.txtObs1Sub.TabIndex = 0
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl10)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl20)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(896, 482)
        Me.XtraTabPage1.Text = "Reforma Tributária / Outras Opções"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl80)
        Me.PanelControl2.Controls.Add(Me.GroupControl79)
        Me.PanelControl2.Controls.Add(Me.GroupControl52)
        Me.PanelControl2.Controls.Add(Me.GroupControl81)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 69)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(896, 65)
        Me.PanelControl2.TabIndex = 9
        '
        'GroupControl80
        '
        Me.GroupControl80.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl80.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl80.AppearanceCaption.Options.UseFont = True
        Me.GroupControl80.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl80.Controls.Add(Me.calaliquotaCBS)
        Me.GroupControl80.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl80.Location = New System.Drawing.Point(377, 2)
        Me.GroupControl80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl80.Name = "GroupControl80"
        Me.GroupControl80.Size = New System.Drawing.Size(125, 61)
        Me.GroupControl80.TabIndex = 4
        Me.GroupControl80.Text = "Alíquota CBS"
        '
        'calaliquotaCBS
        '
        Me.calaliquotaCBS.EnterMoveNextControl = True
        Me.calaliquotaCBS.Location = New System.Drawing.Point(5, 27)
        Me.calaliquotaCBS.Name = "calaliquotaCBS"
        Me.calaliquotaCBS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calaliquotaCBS.Properties.Appearance.Options.UseFont = True
        Me.calaliquotaCBS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calaliquotaCBS.Properties.DisplayFormat.FormatString = "n2"
        Me.calaliquotaCBS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calaliquotaCBS.Properties.EditFormat.FormatString = "n2"
        Me.calaliquotaCBS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calaliquotaCBS.Properties.MaskSettings.Set("mask", "n2")
        Me.calaliquotaCBS.Properties.MaxLength = 5
        Me.calaliquotaCBS.Size = New System.Drawing.Size(115, 28)
        Me.calaliquotaCBS.TabIndex = 26
        '
        'GroupControl79
        '
        Me.GroupControl79.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl79.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl79.AppearanceCaption.Options.UseFont = True
        Me.GroupControl79.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl79.Controls.Add(Me.calaliquotaIBS)
        Me.GroupControl79.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl79.Location = New System.Drawing.Point(252, 2)
        Me.GroupControl79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl79.Name = "GroupControl79"
        Me.GroupControl79.Size = New System.Drawing.Size(125, 61)
        Me.GroupControl79.TabIndex = 3
        Me.GroupControl79.Text = "Alíquota IBS"
        '
        'calaliquotaIBS
        '
        Me.calaliquotaIBS.EnterMoveNextControl = True
        Me.calaliquotaIBS.Location = New System.Drawing.Point(6, 27)
        Me.calaliquotaIBS.Name = "calaliquotaIBS"
        Me.calaliquotaIBS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calaliquotaIBS.Properties.Appearance.Options.UseFont = True
        Me.calaliquotaIBS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject49, SerializableAppearanceObject50, SerializableAppearanceObject51, SerializableAppearanceObject52, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calaliquotaIBS.Properties.DisplayFormat.FormatString = "n2"
        Me.calaliquotaIBS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calaliquotaIBS.Properties.EditFormat.FormatString = "n2"
        Me.calaliquotaIBS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calaliquotaIBS.Properties.MaskSettings.Set("mask", "n2")
        Me.calaliquotaIBS.Properties.MaxLength = 5
        Me.calaliquotaIBS.Size = New System.Drawing.Size(113, 28)
        Me.calaliquotaIBS.TabIndex = 26
        '
        'GroupControl52
        '
        Me.GroupControl52.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl52.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl52.AppearanceCaption.Options.UseFont = True
        Me.GroupControl52.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl52.Controls.Add(Me.txtIBSCBS_ClassTrib)
        Me.GroupControl52.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl52.Location = New System.Drawing.Point(82, 2)
        Me.GroupControl52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl52.Name = "GroupControl52"
        Me.GroupControl52.Size = New System.Drawing.Size(170, 61)
        Me.GroupControl52.TabIndex = 2
        Me.GroupControl52.Text = "Classificação Tributária"
        '
        'txtIBSCBS_ClassTrib
        '
        Me.txtIBSCBS_ClassTrib.EnterMoveNextControl = True
        Me.txtIBSCBS_ClassTrib.Location = New System.Drawing.Point(6, 27)
        Me.txtIBSCBS_ClassTrib.Name = "txtIBSCBS_ClassTrib"
        Me.txtIBSCBS_ClassTrib.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIBSCBS_ClassTrib.Properties.Appearance.Options.UseFont = True
        Me.txtIBSCBS_ClassTrib.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIBSCBS_ClassTrib.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtIBSCBS_ClassTrib.Properties.MaxLength = 6
        Me.txtIBSCBS_ClassTrib.Size = New System.Drawing.Size(155, 28)
        Me.txtIBSCBS_ClassTrib.TabIndex = 11
        '
        'GroupControl81
        '
        Me.GroupControl81.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl81.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl81.AppearanceCaption.Options.UseFont = True
        Me.GroupControl81.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl81.Controls.Add(Me.txtIBSCBS_CST)
        Me.GroupControl81.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl81.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl81.Name = "GroupControl81"
        Me.GroupControl81.Size = New System.Drawing.Size(80, 61)
        Me.GroupControl81.TabIndex = 5
        Me.GroupControl81.Text = "CST"
        '
        'txtIBSCBS_CST
        '
        Me.txtIBSCBS_CST.EnterMoveNextControl = True
        Me.txtIBSCBS_CST.Location = New System.Drawing.Point(6, 27)
        Me.txtIBSCBS_CST.Name = "txtIBSCBS_CST"
        Me.txtIBSCBS_CST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIBSCBS_CST.Properties.Appearance.Options.UseFont = True
        Me.txtIBSCBS_CST.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIBSCBS_CST.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtIBSCBS_CST.Properties.MaxLength = 3
        Me.txtIBSCBS_CST.Size = New System.Drawing.Size(68, 28)
        Me.txtIBSCBS_CST.TabIndex = 11
        '
        'PanelControl20
        '
        Me.PanelControl20.Controls.Add(Me.GroupControl83)
        Me.PanelControl20.Controls.Add(Me.GroupControl82)
        Me.PanelControl20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl20.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl20.Name = "PanelControl20"
        Me.PanelControl20.Size = New System.Drawing.Size(896, 69)
        Me.PanelControl20.TabIndex = 8
        '
        'GroupControl83
        '
        Me.GroupControl83.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl83.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl83.AppearanceCaption.Options.UseFont = True
        Me.GroupControl83.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl83.Controls.Add(Me.optexibir_IBSCBS)
        Me.GroupControl83.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl83.Location = New System.Drawing.Point(252, 2)
        Me.GroupControl83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl83.Name = "GroupControl83"
        Me.GroupControl83.Size = New System.Drawing.Size(250, 65)
        Me.GroupControl83.TabIndex = 7
        Me.GroupControl83.Text = "Exibir Grupo de Impostos IBS/CBS"
        '
        'optexibir_IBSCBS
        '
        Me.optexibir_IBSCBS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optexibir_IBSCBS.EnterMoveNextControl = True
        Me.optexibir_IBSCBS.Location = New System.Drawing.Point(2, 22)
        Me.optexibir_IBSCBS.Name = "optexibir_IBSCBS"
        Me.optexibir_IBSCBS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optexibir_IBSCBS.Properties.Appearance.Options.UseFont = True
        Me.optexibir_IBSCBS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optexibir_IBSCBS.Size = New System.Drawing.Size(246, 41)
        Me.optexibir_IBSCBS.TabIndex = 8
        '
        'GroupControl82
        '
        Me.GroupControl82.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl82.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl82.AppearanceCaption.Options.UseFont = True
        Me.GroupControl82.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl82.Controls.Add(Me.optexibir_CSTReforma)
        Me.GroupControl82.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl82.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl82.Name = "GroupControl82"
        Me.GroupControl82.Size = New System.Drawing.Size(250, 65)
        Me.GroupControl82.TabIndex = 6
        Me.GroupControl82.Text = "Exibir CST e Classificação Tributária"
        '
        'optexibir_CSTReforma
        '
        Me.optexibir_CSTReforma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optexibir_CSTReforma.EnterMoveNextControl = True
        Me.optexibir_CSTReforma.Location = New System.Drawing.Point(2, 22)
        Me.optexibir_CSTReforma.Name = "optexibir_CSTReforma"
        Me.optexibir_CSTReforma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optexibir_CSTReforma.Properties.Appearance.Options.UseFont = True
        Me.optexibir_CSTReforma.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optexibir_CSTReforma.Size = New System.Drawing.Size(246, 41)
        Me.optexibir_CSTReforma.TabIndex = 8
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.optN_excluirbasePisCofins)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(0, 320)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(894, 57)
        Me.GroupControl9.TabIndex = 5
        Me.GroupControl9.Text = "Excluir Valor do ICMS da Base de Cálculo do PIS e COFINS"
        '
        'optN_excluirbasePisCofins
        '
        Me.optN_excluirbasePisCofins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optN_excluirbasePisCofins.EnterMoveNextControl = True
        Me.optN_excluirbasePisCofins.Location = New System.Drawing.Point(2, 22)
        Me.optN_excluirbasePisCofins.Name = "optN_excluirbasePisCofins"
        Me.optN_excluirbasePisCofins.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optN_excluirbasePisCofins.Properties.Appearance.Options.UseFont = True
        Me.optN_excluirbasePisCofins.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optN_excluirbasePisCofins.Size = New System.Drawing.Size(890, 33)
        Me.optN_excluirbasePisCofins.TabIndex = 9
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.GroupControl55)
        Me.GroupControl10.Controls.Add(Me.GroupControl53)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(0, 134)
        Me.GroupControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(896, 120)
        Me.GroupControl10.TabIndex = 10
        Me.GroupControl10.Text = "Outras Opções"
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.optS_excluirbasePisCofins)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl11.Location = New System.Drawing.Point(0, 320)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(894, 57)
        Me.GroupControl11.TabIndex = 6
        Me.GroupControl11.Text = "Excluir Valor do ICMS da Base de Cálculo do PIS e COFINS"
        '
        'optS_excluirbasePisCofins
        '
        Me.optS_excluirbasePisCofins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optS_excluirbasePisCofins.EnterMoveNextControl = True
        Me.optS_excluirbasePisCofins.Location = New System.Drawing.Point(2, 22)
        Me.optS_excluirbasePisCofins.Name = "optS_excluirbasePisCofins"
        Me.optS_excluirbasePisCofins.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optS_excluirbasePisCofins.Properties.Appearance.Options.UseFont = True
        Me.optS_excluirbasePisCofins.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optS_excluirbasePisCofins.Size = New System.Drawing.Size(890, 33)
        Me.optS_excluirbasePisCofins.TabIndex = 9
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.optSub_excluirbasePisCofins)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl13.Location = New System.Drawing.Point(0, 320)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(894, 57)
        Me.GroupControl13.TabIndex = 6
        Me.GroupControl13.Text = "Excluir Valor do ICMS da Base de Cálculo do PIS e COFINS"
        '
        'optSub_excluirbasePisCofins
        '
        Me.optSub_excluirbasePisCofins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optSub_excluirbasePisCofins.EnterMoveNextControl = True
        Me.optSub_excluirbasePisCofins.Location = New System.Drawing.Point(2, 22)
        Me.optSub_excluirbasePisCofins.Name = "optSub_excluirbasePisCofins"
        Me.optSub_excluirbasePisCofins.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSub_excluirbasePisCofins.Properties.Appearance.Options.UseFont = True
        Me.optSub_excluirbasePisCofins.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optSub_excluirbasePisCofins.Size = New System.Drawing.Size(890, 33)
        Me.optSub_excluirbasePisCofins.TabIndex = 9
        '
        'frmNFE_cfopmanutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 653)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_cfopmanutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CFOP"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optDevolucao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.spCFOP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optMovimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtNatureza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optICMSTabelaSimples.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBaseSimplesICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.optICMSTabelaNormal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.optBaseNormalICMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icms_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icms_s_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icms_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl84, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl84.ResumeLayout(False)
        CType(Me.txtN_cBenef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.icms_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.icms_n_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.icms_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBaseSimplesIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.optBaseNormalIPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ipi_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ipi_s_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ipi_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.ipi_n_cstreducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.ipi_n_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.ipi_n_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optBaseSimplesCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.optBaseNormalCOFINS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cofins_s_cstreducao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cofins_s_cst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cofins_s_aliquota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
