Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_cfopmanutencao))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        '
        'optBaseNormalPIS
        '
        Me.optBaseNormalPIS.Properties.Appearance.Options.UseFont = True
        Me.optBaseNormalPIS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        Me.optBaseNormalPIS.Size = New System.Drawing.Size(416, 32)
        Me.optBaseNormalPIS.TabIndex = 8
        '
        'pis_s_cstreducao
        '
        Me.pis_s_cstreducao.EditValue = ""
        Me.pis_s_cstreducao.EnterMoveNextControl = True
        Me.pis_s_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.pis_s_cstreducao.Name = "pis_s_cstreducao"
        Me.pis_s_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_s_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.pis_s_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_s_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_s_cstreducao.Properties.MaxLength = 5
        Me.pis_s_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.pis_s_cstreducao.TabIndex = 12
        '
        'pis_s_cst
        '
        Me.pis_s_cst.EnterMoveNextControl = True
        Me.pis_s_cst.Location = New System.Drawing.Point(5, 26)
        Me.pis_s_cst.Name = "pis_s_cst"
        Me.pis_s_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_s_cst.Properties.Appearance.Options.UseFont = True
        Me.pis_s_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_s_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_s_cst.Properties.MaxLength = 5
        Me.pis_s_cst.Size = New System.Drawing.Size(89, 24)
        Me.pis_s_cst.TabIndex = 12
        '
        'pis_s_aliquota
        '
        Me.pis_s_aliquota.EnterMoveNextControl = True
        Me.pis_s_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.pis_s_aliquota.Name = "pis_s_aliquota"
        Me.pis_s_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_s_aliquota.Properties.Appearance.Options.UseFont = True
        Me.pis_s_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.pis_s_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.pis_s_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_s_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.pis_s_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_s_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.pis_s_aliquota.Properties.MaxLength = 5
        Me.pis_s_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.pis_s_aliquota.TabIndex = 43
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.GroupControl37)
        Me.GroupControl30.Controls.Add(Me.GroupControl44)
        Me.GroupControl30.Controls.Add(Me.GroupControl32)
        Me.GroupControl30.Controls.Add(Me.GroupControl33)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl30.Location = New System.Drawing.Point(0, 160)
        Me.GroupControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl30.TabIndex = 2
        Me.GroupControl30.Text = "PIS"
        '
        'GroupControl44
        '
        Me.GroupControl44.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl44.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl44.AppearanceCaption.Options.UseFont = True
        Me.GroupControl44.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl44.Controls.Add(Me.pis_n_cstreducao)
        Me.GroupControl44.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl44.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl44.Name = "GroupControl44"
        Me.GroupControl44.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl44.TabIndex = 2
        Me.GroupControl44.Text = "CST Redução"
        '
        'pis_n_cstreducao
        '
        Me.pis_n_cstreducao.EditValue = ""
        Me.pis_n_cstreducao.EnterMoveNextControl = True
        Me.pis_n_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.pis_n_cstreducao.Name = "pis_n_cstreducao"
        Me.pis_n_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_n_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.pis_n_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_n_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_n_cstreducao.Properties.MaxLength = 5
        Me.pis_n_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.pis_n_cstreducao.TabIndex = 12
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.pis_n_cst)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl32.TabIndex = 1
        Me.GroupControl32.Text = "CST"
        '
        'pis_n_cst
        '
        Me.pis_n_cst.EditValue = ""
        Me.pis_n_cst.EnterMoveNextControl = True
        Me.pis_n_cst.Location = New System.Drawing.Point(5, 26)
        Me.pis_n_cst.Name = "pis_n_cst"
        Me.pis_n_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_n_cst.Properties.Appearance.Options.UseFont = True
        Me.pis_n_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_n_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_n_cst.Properties.MaxLength = 5
        Me.pis_n_cst.Size = New System.Drawing.Size(88, 24)
        Me.pis_n_cst.TabIndex = 12
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl33.Controls.Add(Me.pis_n_aliquota)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl33.TabIndex = 0
        Me.GroupControl33.Text = "Alíquota"
        '
        'pis_n_aliquota
        '
        Me.pis_n_aliquota.EnterMoveNextControl = True
        Me.pis_n_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.pis_n_aliquota.Name = "pis_n_aliquota"
        Me.pis_n_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_n_aliquota.Properties.Appearance.Options.UseFont = True
        Me.pis_n_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.pis_n_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.pis_n_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_n_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.pis_n_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_n_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.pis_n_aliquota.Properties.MaxLength = 5
        Me.pis_n_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.pis_n_aliquota.TabIndex = 38
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdSalvar)
        Me.PanelControl4.Controls.Add(Me.SimpleButton2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 584)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(898, 69)
        Me.PanelControl4.TabIndex = 4
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Appearance.Options.UseTextOptions = True
        Me.cmdSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSalvar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvar.Location = New System.Drawing.Point(2, 2)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(66, 65)
        Me.cmdSalvar.TabIndex = 0
        Me.cmdSalvar.Text = "Salvar"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(830, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(66, 65)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Sair"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl54)
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.GroupControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(898, 55)
        Me.PanelControl5.TabIndex = 1
        '
        'GroupControl54
        '
        Me.GroupControl54.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl54.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl54.AppearanceCaption.Options.UseFont = True
        Me.GroupControl54.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl54.Controls.Add(Me.cmbFinalidade)
        Me.GroupControl54.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl54.Location = New System.Drawing.Point(695, 2)
        Me.GroupControl54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl54.Name = "GroupControl54"
        Me.GroupControl54.Size = New System.Drawing.Size(201, 51)
        Me.GroupControl54.TabIndex = 2
        Me.GroupControl54.Text = "Finalidade"
        '
        'cmbFinalidade
        '
        Me.cmbFinalidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbFinalidade.Location = New System.Drawing.Point(2, 22)
        Me.cmbFinalidade.Name = "cmbFinalidade"
        Me.cmbFinalidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFinalidade.Properties.Appearance.Options.UseFont = True
        Me.cmbFinalidade.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFinalidade.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbFinalidade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbFinalidade.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Finalidade", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbFinalidade.Properties.DataSource = Me.NfefinalidadeBindingSource
        Me.cmbFinalidade.Properties.DisplayMember = "descricao"
        Me.cmbFinalidade.Properties.ValueMember = "codigo"
        Me.cmbFinalidade.Size = New System.Drawing.Size(197, 26)
        Me.cmbFinalidade.TabIndex = 0
        '
        'NfefinalidadeBindingSource
        '
        Me.NfefinalidadeBindingSource.DataMember = "nfe_finalidade"
        Me.NfefinalidadeBindingSource.DataSource = Me.DsNFE
        '
        'DsNFE
        '
        Me.DsNFE.DataSetName = "dsNFE"
        Me.DsNFE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl53
        '
        Me.GroupControl53.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl53.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl53.AppearanceCaption.Options.UseFont = True
        Me.GroupControl53.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl53.Controls.Add(Me.optReduzPISCOFINS)
        Me.GroupControl53.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl53.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl53.Name = "GroupControl53"
        Me.GroupControl53.Size = New System.Drawing.Size(500, 96)
        Me.GroupControl53.TabIndex = 5
        Me.GroupControl53.Text = "Redução da Base de Cálculo incide sobre PIS e COFINS"
        '
        'optReduzPISCOFINS
        '
        Me.optReduzPISCOFINS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optReduzPISCOFINS.EnterMoveNextControl = True
        Me.optReduzPISCOFINS.Location = New System.Drawing.Point(2, 22)
        Me.optReduzPISCOFINS.Name = "optReduzPISCOFINS"
        Me.optReduzPISCOFINS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optReduzPISCOFINS.Properties.Appearance.Options.UseFont = True
        Me.optReduzPISCOFINS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optReduzPISCOFINS.Size = New System.Drawing.Size(496, 72)
        Me.optReduzPISCOFINS.TabIndex = 8
        '
        'GroupControl55
        '
        Me.GroupControl55.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl55.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl55.AppearanceCaption.Options.UseFont = True
        Me.GroupControl55.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl55.Controls.Add(Me.optPermiteICMSZero)
        Me.GroupControl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl55.Location = New System.Drawing.Point(502, 22)
        Me.GroupControl55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl55.Name = "GroupControl55"
        Me.GroupControl55.Size = New System.Drawing.Size(392, 96)
        Me.GroupControl55.TabIndex = 6
        Me.GroupControl55.Text = "Permite Alíquota Zero para ICMS"
        '
        'optPermiteICMSZero
        '
        Me.optPermiteICMSZero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optPermiteICMSZero.EnterMoveNextControl = True
        Me.optPermiteICMSZero.Location = New System.Drawing.Point(2, 22)
        Me.optPermiteICMSZero.Name = "optPermiteICMSZero"
        Me.optPermiteICMSZero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPermiteICMSZero.Properties.Appearance.Options.UseFont = True
        Me.optPermiteICMSZero.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optPermiteICMSZero.Size = New System.Drawing.Size(388, 72)
        Me.optPermiteICMSZero.TabIndex = 8
        '
        'GroupControl58
        '
        Me.GroupControl58.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl58.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl58.AppearanceCaption.Options.UseFont = True
        Me.GroupControl58.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl58.Controls.Add(Me.GroupControl59)
        Me.GroupControl58.Controls.Add(Me.txtObs4Simples)
        Me.GroupControl58.Controls.Add(Me.txtObs3Simples)
        Me.GroupControl58.Controls.Add(Me.txtObs2Simples)
        Me.GroupControl58.Controls.Add(Me.txtObs1Simples)
        Me.GroupControl58.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Copiar do Regime Normal", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl58.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl58.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl58.Name = "GroupControl58"
        Me.GroupControl58.Size = New System.Drawing.Size(894, 322)
        Me.GroupControl58.TabIndex = 1
        Me.GroupControl58.Text = "Observações Padronizadas"
        '
        'GroupControl59
        '
        Me.GroupControl59.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl59.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl59.AppearanceCaption.Options.UseFont = True
        Me.GroupControl59.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl59.Controls.Add(Me.optIBPTSimples)
        Me.GroupControl59.Location = New System.Drawing.Point(5, 147)
        Me.GroupControl59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl59.Name = "GroupControl59"
        Me.GroupControl59.Size = New System.Drawing.Size(884, 58)
        Me.GroupControl59.TabIndex = 4
        Me.GroupControl59.Text = "Exibir Cálculo de Impostos IBPT nas Informações Complementares"
        '
        'optIBPTSimples
        '
        Me.optIBPTSimples.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optIBPTSimples.EnterMoveNextControl = True
        Me.optIBPTSimples.Location = New System.Drawing.Point(2, 22)
        Me.optIBPTSimples.Name = "optIBPTSimples"
        Me.optIBPTSimples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIBPTSimples.Properties.Appearance.Options.UseFont = True
        Me.optIBPTSimples.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optIBPTSimples.Size = New System.Drawing.Size(880, 34)
        Me.optIBPTSimples.TabIndex = 1
        '
        'txtObs4Simples
        '
        Me.txtObs4Simples.EditValue = ""
        Me.txtObs4Simples.EnterMoveNextControl = True
        Me.txtObs4Simples.Location = New System.Drawing.Point(5, 116)
        Me.txtObs4Simples.Name = "txtObs4Simples"
        Me.txtObs4Simples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs4Simples.Properties.Appearance.Options.UseFont = True
        Me.txtObs4Simples.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs4Simples.Properties.MaxLength = 100
        Me.txtObs4Simples.Size = New System.Drawing.Size(884, 26)
        Me.txtObs4Simples.TabIndex = 3
        '
        'txtObs3Simples
        '
        Me.txtObs3Simples.EditValue = ""
        Me.txtObs3Simples.EnterMoveNextControl = True
        Me.txtObs3Simples.Location = New System.Drawing.Point(5, 86)
        Me.txtObs3Simples.Name = "txtObs3Simples"
        Me.txtObs3Simples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs3Simples.Properties.Appearance.Options.UseFont = True
        Me.txtObs3Simples.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs3Simples.Properties.MaxLength = 100
        Me.txtObs3Simples.Size = New System.Drawing.Size(884, 26)
        Me.txtObs3Simples.TabIndex = 2
        '
        'txtObs2Simples
        '
        Me.txtObs2Simples.EditValue = ""
        Me.txtObs2Simples.EnterMoveNextControl = True
        Me.txtObs2Simples.Location = New System.Drawing.Point(5, 56)
        Me.txtObs2Simples.Name = "txtObs2Simples"
        Me.txtObs2Simples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs2Simples.Properties.Appearance.Options.UseFont = True
        Me.txtObs2Simples.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs2Simples.Properties.MaxLength = 100
        Me.txtObs2Simples.Size = New System.Drawing.Size(884, 26)
        Me.txtObs2Simples.TabIndex = 1
        '
        'txtObs1Simples
        '
        Me.txtObs1Simples.EditValue = ""
        Me.txtObs1Simples.EnterMoveNextControl = True
        Me.txtObs1Simples.Location = New System.Drawing.Point(5, 26)
        Me.txtObs1Simples.Name = "txtObs1Simples"
        Me.txtObs1Simples.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs1Simples.Properties.Appearance.Options.UseFont = True
        Me.txtObs1Simples.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs1Simples.Properties.MaxLength = 100
        Me.txtObs1Simples.Size = New System.Drawing.Size(884, 26)
        Me.txtObs1Simples.TabIndex = 0
        '
        'GroupControl56
        '
        Me.GroupControl56.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl56.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl56.AppearanceCaption.Options.UseFont = True
        Me.GroupControl56.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl56.Controls.Add(Me.GroupControl57)
        Me.GroupControl56.Controls.Add(Me.txtObs4Normal)
        Me.GroupControl56.Controls.Add(Me.txtObs3Normal)
        Me.GroupControl56.Controls.Add(Me.txtObs2Normal)
        Me.GroupControl56.Controls.Add(Me.txtObs1Normal)
        Me.GroupControl56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl56.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl56.Name = "GroupControl56"
        Me.GroupControl56.Size = New System.Drawing.Size(894, 331)
        Me.GroupControl56.TabIndex = 1
        Me.GroupControl56.Text = "Observações Padronizadas"
        '
        'GroupControl57
        '
        Me.GroupControl57.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl57.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl57.AppearanceCaption.Options.UseFont = True
        Me.GroupControl57.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl57.Controls.Add(Me.optIBPTNormal)
        Me.GroupControl57.Location = New System.Drawing.Point(5, 147)
        Me.GroupControl57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl57.Name = "GroupControl57"
        Me.GroupControl57.Size = New System.Drawing.Size(884, 58)
        Me.GroupControl57.TabIndex = 4
        Me.GroupControl57.Text = "Exibir Cálculo de Impostos IBPT nas Informações Complementares"
        '
        'optIBPTNormal
        '
        Me.optIBPTNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optIBPTNormal.EnterMoveNextControl = True
        Me.optIBPTNormal.Location = New System.Drawing.Point(2, 22)
        Me.optIBPTNormal.Name = "optIBPTNormal"
        Me.optIBPTNormal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIBPTNormal.Properties.Appearance.Options.UseFont = True
        Me.optIBPTNormal.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "SIM"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "NÃO")})
        Me.optIBPTNormal.Size = New System.Drawing.Size(880, 34)
        Me.optIBPTNormal.TabIndex = 0
        '
        'txtObs4Normal
        '
        Me.txtObs4Normal.EditValue = ""
        Me.txtObs4Normal.EnterMoveNextControl = True
        Me.txtObs4Normal.Location = New System.Drawing.Point(5, 116)
        Me.txtObs4Normal.Name = "txtObs4Normal"
        Me.txtObs4Normal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs4Normal.Properties.Appearance.Options.UseFont = True
        Me.txtObs4Normal.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs4Normal.Properties.MaxLength = 100
        Me.txtObs4Normal.Size = New System.Drawing.Size(884, 26)
        Me.txtObs4Normal.TabIndex = 3
        '
        'txtObs3Normal
        '
        Me.txtObs3Normal.EditValue = ""
        Me.txtObs3Normal.EnterMoveNextControl = True
        Me.txtObs3Normal.Location = New System.Drawing.Point(5, 86)
        Me.txtObs3Normal.Name = "txtObs3Normal"
        Me.txtObs3Normal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs3Normal.Properties.Appearance.Options.UseFont = True
        Me.txtObs3Normal.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs3Normal.Properties.MaxLength = 100
        Me.txtObs3Normal.Size = New System.Drawing.Size(884, 26)
        Me.txtObs3Normal.TabIndex = 2
        '
        'txtObs2Normal
        '
        Me.txtObs2Normal.EditValue = ""
        Me.txtObs2Normal.EnterMoveNextControl = True
        Me.txtObs2Normal.Location = New System.Drawing.Point(5, 56)
        Me.txtObs2Normal.Name = "txtObs2Normal"
        Me.txtObs2Normal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs2Normal.Properties.Appearance.Options.UseFont = True
        Me.txtObs2Normal.Properties.Mask.EditMask = "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})"
        Me.txtObs2Normal.Properties.MaxLength = 100
        Me.txtObs2Normal.Size = New System.Drawing.Size(884, 26)
        Me.txtObs2Normal.TabIndex = 1
        '
        'txtObs1Normal
        '
        Me.txtObs1Normal.EditValue = ""
        Me.txtObs1Normal.EnterMoveNextControl = True
        Me.txtObs1Normal.Location = New System.Drawing.Point(5, 26)
        Me.txtObs1Normal.Name = "txtObs1Normal"
        Me.txtObs1Normal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs1Normal.Properties.Appearance.Options.UseFont = True
        Me.txtObs1Normal.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtObs1Normal.Properties.MaxLength = 100
        Me.txtObs1Normal.Size = New System.Drawing.Size(884, 26)
        Me.txtObs1Normal.TabIndex = 0
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl2.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl2.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 111)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(898, 473)
        Me.XtraTabControl2.TabIndex = 7
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage1})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.altura45
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabPage3.Text = "Regime Normal"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage6})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl23)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl30)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(894, 378)
        Me.XtraTabPage2.Text = "Impostos"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GroupControl56)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(894, 331)
        Me.XtraTabPage6.Text = "Observações"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.XtraTabControl3)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabPage4.Text = "Regime Simples"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl3.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage7
        Me.XtraTabControl3.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabControl3.TabIndex = 4
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage7, Me.XtraTabPage8})
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage7.Controls.Add(Me.GroupControl85)
        Me.XtraTabPage7.Controls.Add(Me.GroupControl90)
        Me.XtraTabPage7.Controls.Add(Me.GroupControl95)
        Me.XtraTabPage7.Controls.Add(Me.GroupControl100)
        Me.XtraTabPage7.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(894, 378)
        Me.XtraTabPage7.Text = "Impostos"
        '
        'GroupControl85
        '
        Me.GroupControl85.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl85.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl85.AppearanceCaption.Options.UseFont = True
        Me.GroupControl85.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl85.Controls.Add(Me.GroupControl86)
        Me.GroupControl85.Controls.Add(Me.GroupControl87)
        Me.GroupControl85.Controls.Add(Me.GroupControl88)
        Me.GroupControl85.Controls.Add(Me.GroupControl89)
        Me.GroupControl85.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl85.Location = New System.Drawing.Point(0, 240)
        Me.GroupControl85.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl85.Name = "GroupControl85"
        Me.GroupControl85.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl85.TabIndex = 3
        Me.GroupControl85.Text = "COFINS"
        '
        'GroupControl86
        '
        Me.GroupControl86.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl86.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl86.AppearanceCaption.Options.UseFont = True
        Me.GroupControl86.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl86.Controls.Add(Me.optBaseSimplesCOFINS)
        Me.GroupControl86.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl86.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl86.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl86.Name = "GroupControl86"
        Me.GroupControl86.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl86.TabIndex = 1
        Me.GroupControl86.Text = "Base Cálculo"
        '
        'GroupControl87
        '
        Me.GroupControl87.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl87.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl87.AppearanceCaption.Options.UseFont = True
        Me.GroupControl87.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl87.Controls.Add(Me.cofins_s_cstreducao)
        Me.GroupControl87.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl87.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl87.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl87.Name = "GroupControl87"
        Me.GroupControl87.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl87.TabIndex = 2
        Me.GroupControl87.Text = "CST Redução"
        '
        'GroupControl88
        '
        Me.GroupControl88.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl88.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl88.AppearanceCaption.Options.UseFont = True
        Me.GroupControl88.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl88.Controls.Add(Me.cofins_s_cst)
        Me.GroupControl88.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl88.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl88.Name = "GroupControl88"
        Me.GroupControl88.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl88.TabIndex = 1
        Me.GroupControl88.Text = "CST"
        '
        'GroupControl89
        '
        Me.GroupControl89.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl89.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl89.AppearanceCaption.Options.UseFont = True
        Me.GroupControl89.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl89.Controls.Add(Me.cofins_s_aliquota)
        Me.GroupControl89.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl89.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl89.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl89.Name = "GroupControl89"
        Me.GroupControl89.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl89.TabIndex = 0
        Me.GroupControl89.Text = "Alíquota"
        '
        'GroupControl90
        '
        Me.GroupControl90.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl90.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl90.AppearanceCaption.Options.UseFont = True
        Me.GroupControl90.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl90.Controls.Add(Me.GroupControl91)
        Me.GroupControl90.Controls.Add(Me.GroupControl92)
        Me.GroupControl90.Controls.Add(Me.GroupControl93)
        Me.GroupControl90.Controls.Add(Me.GroupControl94)
        Me.GroupControl90.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl90.Location = New System.Drawing.Point(0, 160)
        Me.GroupControl90.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl90.Name = "GroupControl90"
        Me.GroupControl90.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl90.TabIndex = 2
        Me.GroupControl90.Text = "PIS"
        '
        'GroupControl91
        '
        Me.GroupControl91.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl91.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl91.AppearanceCaption.Options.UseFont = True
        Me.GroupControl91.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl91.Controls.Add(Me.optBaseSimplesPIS)
        Me.GroupControl91.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl91.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl91.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl91.Name = "GroupControl91"
        Me.GroupControl91.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl91.TabIndex = 1
        Me.GroupControl91.Text = "Base Cálculo"
        '
        'GroupControl92
        '
        Me.GroupControl92.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl92.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl92.AppearanceCaption.Options.UseFont = True
        Me.GroupControl92.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl92.Controls.Add(Me.pis_s_cstreducao)
        Me.GroupControl92.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl92.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl92.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
