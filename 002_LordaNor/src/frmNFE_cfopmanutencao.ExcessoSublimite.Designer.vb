Partial Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'GroupControl92
        '
        Me.GroupControl92.Name = "GroupControl92"
        Me.GroupControl92.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl92.TabIndex = 2
        Me.GroupControl92.Text = "CST Redução"
        '
        'GroupControl93
        '
        Me.GroupControl93.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl93.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl93.AppearanceCaption.Options.UseFont = True
        Me.GroupControl93.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl93.Controls.Add(Me.pis_s_cst)
        Me.GroupControl93.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl93.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl93.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl93.Name = "GroupControl93"
        Me.GroupControl93.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl93.TabIndex = 1
        Me.GroupControl93.Text = "CST"
        '
        'GroupControl94
        '
        Me.GroupControl94.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl94.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl94.AppearanceCaption.Options.UseFont = True
        Me.GroupControl94.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl94.Controls.Add(Me.pis_s_aliquota)
        Me.GroupControl94.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl94.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl94.Name = "GroupControl94"
        Me.GroupControl94.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl94.TabIndex = 0
        Me.GroupControl94.Text = "Alíquota"
        '
        'GroupControl95
        '
        Me.GroupControl95.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl95.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl95.AppearanceCaption.Options.UseFont = True
        Me.GroupControl95.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl95.Controls.Add(Me.GroupControl96)
        Me.GroupControl95.Controls.Add(Me.GroupControl97)
        Me.GroupControl95.Controls.Add(Me.GroupControl98)
        Me.GroupControl95.Controls.Add(Me.GroupControl99)
        Me.GroupControl95.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl95.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl95.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl95.Name = "GroupControl95"
        Me.GroupControl95.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl95.TabIndex = 1
        Me.GroupControl95.Text = "IPI"
        '
        'GroupControl96
        '
        Me.GroupControl96.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl96.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl96.AppearanceCaption.Options.UseFont = True
        Me.GroupControl96.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl96.Controls.Add(Me.optBaseSimplesIPI)
        Me.GroupControl96.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl96.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl96.Name = "GroupControl96"
        Me.GroupControl96.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl96.TabIndex = 1
        Me.GroupControl96.Text = "Base Cálculo"
        '
        'GroupControl97
        '
        Me.GroupControl97.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl97.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl97.AppearanceCaption.Options.UseFont = True
        Me.GroupControl97.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl97.Controls.Add(Me.ipi_s_cstreducao)
        Me.GroupControl97.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl97.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl97.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl97.Name = "GroupControl97"
        Me.GroupControl97.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl97.TabIndex = 2
        Me.GroupControl97.Text = "CST Redução"
        '
        'GroupControl98
        '
        Me.GroupControl98.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl98.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl98.AppearanceCaption.Options.UseFont = True
        Me.GroupControl98.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl98.Controls.Add(Me.ipi_s_cst)
        Me.GroupControl98.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl98.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl98.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl98.Name = "GroupControl98"
        Me.GroupControl98.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl98.TabIndex = 1
        Me.GroupControl98.Text = "CST"
        '
        'GroupControl99
        '
        Me.GroupControl99.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl99.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl99.AppearanceCaption.Options.UseFont = True
        Me.GroupControl99.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl99.Controls.Add(Me.ipi_s_aliquota)
        Me.GroupControl99.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl99.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl99.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl99.Name = "GroupControl99"
        Me.GroupControl99.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl99.TabIndex = 0
        Me.GroupControl99.Text = "Alíquota"
        '
        'GroupControl100
        '
        Me.GroupControl100.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl100.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl100.AppearanceCaption.Options.UseFont = True
        Me.GroupControl100.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl100.Controls.Add(Me.GroupControl101)
        Me.GroupControl100.Controls.Add(Me.GroupControl102)
        Me.GroupControl100.Controls.Add(Me.GroupControl103)
        Me.GroupControl100.Controls.Add(Me.GroupControl104)
        Me.GroupControl100.Controls.Add(Me.GroupControl105)
        Me.GroupControl100.Controls.Add(Me.GroupControl106)
        Me.GroupControl100.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl100.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl100.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl100.Name = "GroupControl100"
        Me.GroupControl100.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl100.TabIndex = 0
        Me.GroupControl100.Text = "ICMS"
        '
        'GroupControl101
        '
        Me.GroupControl101.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl101.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl101.AppearanceCaption.Options.UseFont = True
        Me.GroupControl101.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl101.Controls.Add(Me.txtS_cBenef)
        Me.GroupControl101.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl101.Location = New System.Drawing.Point(722, 22)
        Me.GroupControl101.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl101.Name = "GroupControl101"
        Me.GroupControl101.Size = New System.Drawing.Size(170, 56)
        Me.GroupControl101.TabIndex = 3
        Me.GroupControl101.Text = "Código do Benefício Fiscal"
        '
        'txtS_cBenef
        '
        Me.txtS_cBenef.EditValue = ""
        Me.txtS_cBenef.EnterMoveNextControl = True
        Me.txtS_cBenef.Location = New System.Drawing.Point(5, 26)
        Me.txtS_cBenef.Name = "txtS_cBenef"
        Me.txtS_cBenef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS_cBenef.Properties.Appearance.Options.UseFont = True
        Me.txtS_cBenef.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtS_cBenef.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.txtS_cBenef.Properties.MaxLength = 15
        Me.txtS_cBenef.Size = New System.Drawing.Size(160, 24)
        Me.txtS_cBenef.TabIndex = 13
        '
        'GroupControl102
        '
        Me.GroupControl102.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl102.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl102.AppearanceCaption.Options.UseFont = True
        Me.GroupControl102.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl102.Controls.Add(Me.optICMSTabelaSimples)
        Me.GroupControl102.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl102.Location = New System.Drawing.Point(576, 22)
        Me.GroupControl102.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl102.Name = "GroupControl102"
        Me.GroupControl102.Size = New System.Drawing.Size(146, 56)
        Me.GroupControl102.TabIndex = 2
        Me.GroupControl102.Text = "Usar Tabela do ICMS"
        '
        'GroupControl103
        '
        Me.GroupControl103.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl103.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl103.AppearanceCaption.Options.UseFont = True
        Me.GroupControl103.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl103.Controls.Add(Me.optBaseSimplesICMS)
        Me.GroupControl103.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl103.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl103.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl103.Name = "GroupControl103"
        Me.GroupControl103.Size = New System.Drawing.Size(274, 56)
        Me.GroupControl103.TabIndex = 1
        Me.GroupControl103.Text = "Base de Cálculo"
        '
        'GroupControl104
        '
        Me.GroupControl104.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl104.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl104.AppearanceCaption.Options.UseFont = True
        Me.GroupControl104.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl104.Controls.Add(Me.icms_s_cstreducao)
        Me.GroupControl104.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl104.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl104.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl104.Name = "GroupControl104"
        Me.GroupControl104.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl104.TabIndex = 2
        Me.GroupControl104.Text = "CST Redução"
        '
        'GroupControl105
        '
        Me.GroupControl105.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl105.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl105.AppearanceCaption.Options.UseFont = True
        Me.GroupControl105.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl105.Controls.Add(Me.icms_s_cst)
        Me.GroupControl105.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl105.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl105.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl105.Name = "GroupControl105"
        Me.GroupControl105.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl105.TabIndex = 1
        Me.GroupControl105.Text = "CST"
        '
        'GroupControl106
        '
        Me.GroupControl106.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl106.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl106.AppearanceCaption.Options.UseFont = True
        Me.GroupControl106.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl106.Controls.Add(Me.icms_s_aliquota)
        Me.GroupControl106.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl106.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl106.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl106.Name = "GroupControl106"
        Me.GroupControl106.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl106.TabIndex = 0
        Me.GroupControl106.Text = "Alíquota"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.GroupControl58)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(894, 322)
        Me.XtraTabPage8.Text = "Observações"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.XtraTabControl4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabPage5.Text = "Regime Simples - Excesso Sublimite"
        '
        'XtraTabControl4
        '
        Me.XtraTabControl4.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl4.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl4.Name = "XtraTabControl4"
        Me.XtraTabControl4.SelectedTabPage = Me.XtraTabPage9
        Me.XtraTabControl4.Size = New System.Drawing.Size(896, 418)
        Me.XtraTabControl4.TabIndex = 4
        Me.XtraTabControl4.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage10})
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage9.Controls.Add(Me.GroupControl107)
        Me.XtraTabPage9.Controls.Add(Me.GroupControl112)
        Me.XtraTabPage9.Controls.Add(Me.GroupControl117)
        Me.XtraTabPage9.Controls.Add(Me.GroupControl122)
        Me.XtraTabPage9.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(894, 378)
        Me.XtraTabPage9.Text = "Impostos"
        '
        'GroupControl107
        '
        Me.GroupControl107.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl107.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl107.AppearanceCaption.Options.UseFont = True
        Me.GroupControl107.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl107.Controls.Add(Me.GroupControl108)
        Me.GroupControl107.Controls.Add(Me.GroupControl109)
        Me.GroupControl107.Controls.Add(Me.GroupControl110)
        Me.GroupControl107.Controls.Add(Me.GroupControl111)
        Me.GroupControl107.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl107.Location = New System.Drawing.Point(0, 240)
        Me.GroupControl107.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl107.Name = "GroupControl107"
        Me.GroupControl107.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl107.TabIndex = 3
        Me.GroupControl107.Text = "COFINS"
        '
        'GroupControl108
        '
        Me.GroupControl108.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl108.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl108.AppearanceCaption.Options.UseFont = True
        Me.GroupControl108.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl108.Controls.Add(Me.optBaseSubCOFINS)
        Me.GroupControl108.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl108.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl108.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl108.Name = "GroupControl108"
        Me.GroupControl108.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl108.TabIndex = 1
        Me.GroupControl108.Text = "Base Cálculo"
        '
        'optBaseSubCOFINS
        '
        Me.optBaseSubCOFINS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseSubCOFINS.EnterMoveNextControl = True
        Me.optBaseSubCOFINS.Location = New System.Drawing.Point(2, 22)
        Me.optBaseSubCOFINS.Name = "optBaseSubCOFINS"
        Me.optBaseSubCOFINS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseSubCOFINS.Properties.Appearance.Options.UseFont = True
        Me.optBaseSubCOFINS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        Me.optBaseSubCOFINS.Size = New System.Drawing.Size(416, 32)
        Me.optBaseSubCOFINS.TabIndex = 8
        '
        'GroupControl109
        '
        Me.GroupControl109.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl109.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl109.AppearanceCaption.Options.UseFont = True
        Me.GroupControl109.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl109.Controls.Add(Me.cofins_sub_cstreducao)
        Me.GroupControl109.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl109.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl109.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl109.Name = "GroupControl109"
        Me.GroupControl109.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl109.TabIndex = 2
        Me.GroupControl109.Text = "CST Redução"
        '
        'cofins_sub_cstreducao
        '
        Me.cofins_sub_cstreducao.EditValue = ""
        Me.cofins_sub_cstreducao.EnterMoveNextControl = True
        Me.cofins_sub_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.cofins_sub_cstreducao.Name = "cofins_sub_cstreducao"
        Me.cofins_sub_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cofins_sub_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.cofins_sub_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cofins_sub_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.cofins_sub_cstreducao.Properties.MaxLength = 5
        Me.cofins_sub_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.cofins_sub_cstreducao.TabIndex = 12
        '
        'GroupControl110
        '
        Me.GroupControl110.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl110.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl110.AppearanceCaption.Options.UseFont = True
        Me.GroupControl110.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl110.Controls.Add(Me.cofins_sub_cst)
        Me.GroupControl110.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl110.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl110.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl110.Name = "GroupControl110"
        Me.GroupControl110.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl110.TabIndex = 1
        Me.GroupControl110.Text = "CST"
        '
        'cofins_sub_cst
        '
        Me.cofins_sub_cst.EnterMoveNextControl = True
        Me.cofins_sub_cst.Location = New System.Drawing.Point(5, 26)
        Me.cofins_sub_cst.Name = "cofins_sub_cst"
        Me.cofins_sub_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cofins_sub_cst.Properties.Appearance.Options.UseFont = True
        Me.cofins_sub_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cofins_sub_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.cofins_sub_cst.Properties.MaxLength = 5
        Me.cofins_sub_cst.Size = New System.Drawing.Size(89, 24)
        Me.cofins_sub_cst.TabIndex = 12
        '
        'GroupControl111
        '
        Me.GroupControl111.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl111.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl111.AppearanceCaption.Options.UseFont = True
        Me.GroupControl111.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl111.Controls.Add(Me.cofins_sub_aliquota)
        Me.GroupControl111.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl111.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl111.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl111.Name = "GroupControl111"
        Me.GroupControl111.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl111.TabIndex = 0
        Me.GroupControl111.Text = "Alíquota"
        '
        'cofins_sub_aliquota
        '
        Me.cofins_sub_aliquota.EnterMoveNextControl = True
        Me.cofins_sub_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.cofins_sub_aliquota.Name = "cofins_sub_aliquota"
        Me.cofins_sub_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cofins_sub_aliquota.Properties.Appearance.Options.UseFont = True
        Me.cofins_sub_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject7, SerializableAppearanceObject8, SerializableAppearanceObject9, SerializableAppearanceObject10, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.cofins_sub_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.cofins_sub_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cofins_sub_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.cofins_sub_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cofins_sub_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.cofins_sub_aliquota.Properties.MaxLength = 5
        Me.cofins_sub_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.cofins_sub_aliquota.TabIndex = 54
        '
        'GroupControl112
        '
        Me.GroupControl112.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl112.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl112.AppearanceCaption.Options.UseFont = True
        Me.GroupControl112.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl112.Controls.Add(Me.GroupControl113)
        Me.GroupControl112.Controls.Add(Me.GroupControl114)
        Me.GroupControl112.Controls.Add(Me.GroupControl115)
        Me.GroupControl112.Controls.Add(Me.GroupControl116)
        Me.GroupControl112.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl112.Location = New System.Drawing.Point(0, 160)
        Me.GroupControl112.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl112.Name = "GroupControl112"
        Me.GroupControl112.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl112.TabIndex = 2
        Me.GroupControl112.Text = "PIS"
        '
        'GroupControl113
        '
        Me.GroupControl113.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl113.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl113.AppearanceCaption.Options.UseFont = True
        Me.GroupControl113.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl113.Controls.Add(Me.optBaseSubPIS)
        Me.GroupControl113.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl113.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl113.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl113.Name = "GroupControl113"
        Me.GroupControl113.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl113.TabIndex = 1
        Me.GroupControl113.Text = "Base Cálculo"
        '
        'optBaseSubPIS
        '
        Me.optBaseSubPIS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseSubPIS.EnterMoveNextControl = True
        Me.optBaseSubPIS.Location = New System.Drawing.Point(2, 22)
        Me.optBaseSubPIS.Name = "optBaseSubPIS"
        Me.optBaseSubPIS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseSubPIS.Properties.Appearance.Options.UseFont = True
        Me.optBaseSubPIS.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir")})
        Me.optBaseSubPIS.Size = New System.Drawing.Size(416, 32)
        Me.optBaseSubPIS.TabIndex = 8
        '
        'GroupControl114
        '
        Me.GroupControl114.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl114.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl114.AppearanceCaption.Options.UseFont = True
        Me.GroupControl114.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl114.Controls.Add(Me.pis_sub_cstreducao)
        Me.GroupControl114.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl114.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl114.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl114.Name = "GroupControl114"
        Me.GroupControl114.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl114.TabIndex = 2
        Me.GroupControl114.Text = "CST Redução"
        '
        'pis_sub_cstreducao
        '
        Me.pis_sub_cstreducao.EditValue = ""
        Me.pis_sub_cstreducao.EnterMoveNextControl = True
        Me.pis_sub_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.pis_sub_cstreducao.Name = "pis_sub_cstreducao"
        Me.pis_sub_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_sub_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.pis_sub_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_sub_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_sub_cstreducao.Properties.MaxLength = 5
        Me.pis_sub_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.pis_sub_cstreducao.TabIndex = 12
        '
        'GroupControl115
        '
        Me.GroupControl115.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl115.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl115.AppearanceCaption.Options.UseFont = True
        Me.GroupControl115.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl115.Controls.Add(Me.pis_sub_cst)
        Me.GroupControl115.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl115.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl115.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl115.Name = "GroupControl115"
        Me.GroupControl115.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl115.TabIndex = 1
        Me.GroupControl115.Text = "CST"
        '
        'pis_sub_cst
        '
        Me.pis_sub_cst.EnterMoveNextControl = True
        Me.pis_sub_cst.Location = New System.Drawing.Point(5, 26)
        Me.pis_sub_cst.Name = "pis_sub_cst"
        Me.pis_sub_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_sub_cst.Properties.Appearance.Options.UseFont = True
        Me.pis_sub_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pis_sub_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.pis_sub_cst.Properties.MaxLength = 5
        Me.pis_sub_cst.Size = New System.Drawing.Size(89, 24)
        Me.pis_sub_cst.TabIndex = 12
        '
        'GroupControl116
        '
        Me.GroupControl116.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl116.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl116.AppearanceCaption.Options.UseFont = True
        Me.GroupControl116.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl116.Controls.Add(Me.pis_sub_aliquota)
        Me.GroupControl116.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl116.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl116.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl116.Name = "GroupControl116"
        Me.GroupControl116.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl116.TabIndex = 0
        Me.GroupControl116.Text = "Alíquota"
        '
        'pis_sub_aliquota
        '
        Me.pis_sub_aliquota.EnterMoveNextControl = True
        Me.pis_sub_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.pis_sub_aliquota.Name = "pis_sub_aliquota"
        Me.pis_sub_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pis_sub_aliquota.Properties.Appearance.Options.UseFont = True
        Me.pis_sub_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject11, SerializableAppearanceObject12, SerializableAppearanceObject13, SerializableAppearanceObject14, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.pis_sub_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.pis_sub_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_sub_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.pis_sub_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pis_sub_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.pis_sub_aliquota.Properties.MaxLength = 5
        Me.pis_sub_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.pis_sub_aliquota.TabIndex = 43
        '
        'GroupControl117
        '
        Me.GroupControl117.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl117.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl117.AppearanceCaption.Options.UseFont = True
        Me.GroupControl117.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl117.Controls.Add(Me.GroupControl118)
        Me.GroupControl117.Controls.Add(Me.GroupControl119)
        Me.GroupControl117.Controls.Add(Me.GroupControl120)
        Me.GroupControl117.Controls.Add(Me.GroupControl121)
        Me.GroupControl117.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl117.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl117.Name = "GroupControl117"
        Me.GroupControl117.Size = New System.Drawing.Size(894, 80)
        Me.GroupControl117.TabIndex = 1
        Me.GroupControl117.Text = "IPI"
        '
        'GroupControl118
        '
        Me.GroupControl118.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl118.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl118.AppearanceCaption.Options.UseFont = True
        Me.GroupControl118.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl118.Controls.Add(Me.optBaseSubIPI)
        Me.GroupControl118.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl118.Location = New System.Drawing.Point(302, 22)
        Me.GroupControl118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl118.Name = "GroupControl118"
        Me.GroupControl118.Size = New System.Drawing.Size(420, 56)
        Me.GroupControl118.TabIndex = 1
        Me.GroupControl118.Text = "Base Cálculo"
        '
        'optBaseSubIPI
        '
        Me.optBaseSubIPI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optBaseSubIPI.EnterMoveNextControl = True
        Me.optBaseSubIPI.Location = New System.Drawing.Point(2, 22)
        Me.optBaseSubIPI.Name = "optBaseSubIPI"
        Me.optBaseSubIPI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaseSubIPI.Properties.Appearance.Options.UseFont = True
        Me.optBaseSubIPI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Zerar"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Não Exibir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Apenas CST")})
        Me.optBaseSubIPI.Size = New System.Drawing.Size(416, 32)
        Me.optBaseSubIPI.TabIndex = 8
        '
        'GroupControl119
        '
        Me.GroupControl119.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl119.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl119.AppearanceCaption.Options.UseFont = True
        Me.GroupControl119.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl119.Controls.Add(Me.ipi_sub_cstreducao)
        Me.GroupControl119.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl119.Location = New System.Drawing.Point(202, 22)
        Me.GroupControl119.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl119.Name = "GroupControl119"
        Me.GroupControl119.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl119.TabIndex = 2
        Me.GroupControl119.Text = "CST Redução"
        '
        'ipi_sub_cstreducao
        '
        Me.ipi_sub_cstreducao.EditValue = ""
        Me.ipi_sub_cstreducao.EnterMoveNextControl = True
        Me.ipi_sub_cstreducao.Location = New System.Drawing.Point(5, 26)
        Me.ipi_sub_cstreducao.Name = "ipi_sub_cstreducao"
        Me.ipi_sub_cstreducao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipi_sub_cstreducao.Properties.Appearance.Options.UseFont = True
        Me.ipi_sub_cstreducao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ipi_sub_cstreducao.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.ipi_sub_cstreducao.Properties.MaxLength = 5
        Me.ipi_sub_cstreducao.Size = New System.Drawing.Size(89, 24)
        Me.ipi_sub_cstreducao.TabIndex = 12
        '
        'GroupControl120
        '
        Me.GroupControl120.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl120.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl120.AppearanceCaption.Options.UseFont = True
        Me.GroupControl120.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl120.Controls.Add(Me.ipi_sub_cst)
        Me.GroupControl120.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl120.Location = New System.Drawing.Point(102, 22)
        Me.GroupControl120.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl120.Name = "GroupControl120"
        Me.GroupControl120.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl120.TabIndex = 1
        Me.GroupControl120.Text = "CST"
        '
        'ipi_sub_cst
        '
        Me.ipi_sub_cst.EnterMoveNextControl = True
        Me.ipi_sub_cst.Location = New System.Drawing.Point(5, 26)
        Me.ipi_sub_cst.Name = "ipi_sub_cst"
        Me.ipi_sub_cst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipi_sub_cst.Properties.Appearance.Options.UseFont = True
        Me.ipi_sub_cst.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ipi_sub_cst.Properties.MaskSettings.Set("mask", "(\([0-9]{2}\))([9]{1})?([0-9]{4})-([0-9]{4})")
        Me.ipi_sub_cst.Properties.MaxLength = 5
        Me.ipi_sub_cst.Size = New System.Drawing.Size(89, 24)
        Me.ipi_sub_cst.TabIndex = 12
        '
        'GroupControl121
        '
        Me.GroupControl121.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl121.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl121.AppearanceCaption.Options.UseFont = True
        Me.GroupControl121.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl121.Controls.Add(Me.ipi_sub_aliquota)
        Me.GroupControl121.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl121.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl121.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl121.Name = "GroupControl121"
        Me.GroupControl121.Size = New System.Drawing.Size(100, 56)
        Me.GroupControl121.TabIndex = 0
        Me.GroupControl121.Text = "Alíquota"
        '
        'ipi_sub_aliquota
        '
        Me.ipi_sub_aliquota.EnterMoveNextControl = True
        Me.ipi_sub_aliquota.Location = New System.Drawing.Point(5, 26)
        Me.ipi_sub_aliquota.Name = "ipi_sub_aliquota"
        Me.ipi_sub_aliquota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ipi_sub_aliquota.Properties.Appearance.Options.UseFont = True
        Me.ipi_sub_aliquota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, False, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject15, SerializableAppearanceObject16, SerializableAppearanceObject17, SerializableAppearanceObject18, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.ipi_sub_aliquota.Properties.DisplayFormat.FormatString = "n2"
        Me.ipi_sub_aliquota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ipi_sub_aliquota.Properties.EditFormat.FormatString = "n2"
        Me.ipi_sub_aliquota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ipi_sub_aliquota.Properties.MaskSettings.Set("mask", "n2")
        Me.ipi_sub_aliquota.Properties.MaxLength = 5
        Me.ipi_sub_aliquota.Size = New System.Drawing.Size(89, 24)
        Me.ipi_sub_aliquota.TabIndex = 31
        '
        'GroupControl122
        '
        Me.GroupControl122.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl122.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl122.AppearanceCaption.Options.UseFont = True
        Me.GroupControl122.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl122.Controls.Add(Me.GroupControl123)
        Me.GroupControl122.Controls.Add(Me.GroupControl124)
        Me.GroupControl122.Controls.Add(Me.GroupControl125)
        Me.GroupControl122.Controls.Add(Me.GroupControl126)
        Me.GroupControl122.Controls.Add(Me.GroupControl127)
        Me.GroupControl122.Controls.Add(Me.GroupControl128)
    End Sub

End Class
