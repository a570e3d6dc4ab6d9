Partial Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.optconsistenciapedidovenda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optconsistenciapedidovenda.Properties.Appearance.Options.UseFont = True
        Me.optconsistenciapedidovenda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        Me.optconsistenciapedidovenda.Size = New System.Drawing.Size(286, 36)
        Me.optconsistenciapedidovenda.TabIndex = 6
        '
        'fraTolerancia
        '
        Me.fraTolerancia.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTolerancia.AppearanceCaption.Options.UseFont = True
        Me.fraTolerancia.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraTolerancia.Controls.Add(Me.calpercentualdivergencia)
        Me.fraTolerancia.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("?", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraTolerancia.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraTolerancia.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraTolerancia.Location = New System.Drawing.Point(2, 2)
        Me.fraTolerancia.Name = "fraTolerancia"
        Me.fraTolerancia.Size = New System.Drawing.Size(292, 60)
        Me.fraTolerancia.TabIndex = 3
        Me.fraTolerancia.Text = "% de tolerânica para divergência nos pedidos"
        '
        'calpercentualdivergencia
        '
        Me.calpercentualdivergencia.EnterMoveNextControl = True
        Me.calpercentualdivergencia.Location = New System.Drawing.Point(5, 31)
        Me.calpercentualdivergencia.Name = "calpercentualdivergencia"
        Me.calpercentualdivergencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calpercentualdivergencia.Properties.Appearance.Options.UseFont = True
        Me.calpercentualdivergencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.calpercentualdivergencia.Properties.DisplayFormat.FormatString = "n2"
        Me.calpercentualdivergencia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calpercentualdivergencia.Properties.EditFormat.FormatString = "n2"
        Me.calpercentualdivergencia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calpercentualdivergencia.Properties.Mask.EditMask = "n2"
        Me.calpercentualdivergencia.Properties.MaxLength = 8
        Me.calpercentualdivergencia.Properties.NullText = "0"
        Me.calpercentualdivergencia.Size = New System.Drawing.Size(141, 24)
        Me.calpercentualdivergencia.TabIndex = 2
        '
        'fraVelmerex
        '
        Me.fraVelmerex.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVelmerex.AppearanceCaption.Options.UseFont = True
        Me.fraVelmerex.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraVelmerex.Controls.Add(Me.SimpleButton3)
        Me.fraVelmerex.Controls.Add(Me.cmdPastasFTP)
        Me.fraVelmerex.Controls.Add(Me.PanelControl17)
        Me.fraVelmerex.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraVelmerex.Location = New System.Drawing.Point(0, 503)
        Me.fraVelmerex.Name = "fraVelmerex"
        Me.fraVelmerex.Size = New System.Drawing.Size(881, 129)
        Me.fraVelmerex.TabIndex = 5
        Me.fraVelmerex.Text = "Teste de Link da Imagem - Velmerex"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton3.Location = New System.Drawing.Point(734, 27)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(141, 97)
        Me.SimpleButton3.TabIndex = 7
        Me.SimpleButton3.Text = "Confirguração FTP Velmerex OFICIAL"
        '
        'cmdPastasFTP
        '
        Me.cmdPastasFTP.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPastasFTP.Appearance.Options.UseFont = True
        Me.cmdPastasFTP.Appearance.Options.UseTextOptions = True
        Me.cmdPastasFTP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdPastasFTP.Location = New System.Drawing.Point(618, 27)
        Me.cmdPastasFTP.Name = "cmdPastasFTP"
        Me.cmdPastasFTP.Size = New System.Drawing.Size(110, 97)
        Me.cmdPastasFTP.TabIndex = 9
        Me.cmdPastasFTP.Text = "Criar Pastas Necessárias"
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.SimpleButton1)
        Me.PanelControl17.Controls.Add(Me.txtTesteLink)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl17.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(610, 105)
        Me.PanelControl17.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(5, 5)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(48, 48)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Upload"
        '
        'txtTesteLink
        '
        Me.txtTesteLink.EditValue = ""
        Me.txtTesteLink.EnterMoveNextControl = True
        Me.txtTesteLink.Location = New System.Drawing.Point(5, 59)
        Me.txtTesteLink.Name = "txtTesteLink"
        Me.txtTesteLink.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTesteLink.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtTesteLink.Properties.Appearance.Options.UseFont = True
        Me.txtTesteLink.Properties.Appearance.Options.UseForeColor = True
        Me.txtTesteLink.Properties.MaxLength = 200
        Me.txtTesteLink.Size = New System.Drawing.Size(600, 26)
        Me.txtTesteLink.TabIndex = 4
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl50)
        Me.PanelControl11.Controls.Add(Me.fraEntregaInformada)
        Me.PanelControl11.Controls.Add(Me.GroupControl36)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 306)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(881, 64)
        Me.PanelControl11.TabIndex = 4
        '
        'GroupControl50
        '
        Me.GroupControl50.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl50.AppearanceCaption.Options.UseFont = True
        Me.GroupControl50.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl50.Controls.Add(Me.optcarregarINVOICED)
        Me.GroupControl50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl50.Location = New System.Drawing.Point(584, 2)
        Me.GroupControl50.Name = "GroupControl50"
        Me.GroupControl50.Size = New System.Drawing.Size(295, 60)
        Me.GroupControl50.TabIndex = 6
        Me.GroupControl50.Text = "Sincronizar Pedidos do tipo ""Faturado"""
        '
        'optcarregarINVOICED
        '
        Me.optcarregarINVOICED.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optcarregarINVOICED.Location = New System.Drawing.Point(2, 22)
        Me.optcarregarINVOICED.Name = "optcarregarINVOICED"
        Me.optcarregarINVOICED.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcarregarINVOICED.Properties.Appearance.Options.UseFont = True
        Me.optcarregarINVOICED.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optcarregarINVOICED.Size = New System.Drawing.Size(291, 36)
        Me.optcarregarINVOICED.TabIndex = 4
        '
        'fraEntregaInformada
        '
        Me.fraEntregaInformada.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEntregaInformada.AppearanceCaption.Options.UseFont = True
        Me.fraEntregaInformada.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fraEntregaInformada.Controls.Add(Me.optcarregarSI)
        Me.fraEntregaInformada.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraEntregaInformada.Location = New System.Drawing.Point(294, 2)
        Me.fraEntregaInformada.Name = "fraEntregaInformada"
        Me.fraEntregaInformada.Size = New System.Drawing.Size(290, 60)
        Me.fraEntregaInformada.TabIndex = 3
        Me.fraEntregaInformada.Text = "Sincronizar Pedidos do tipo ""Entrega Informada"""
        '
        'optcarregarSI
        '
        Me.optcarregarSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optcarregarSI.Location = New System.Drawing.Point(2, 22)
        Me.optcarregarSI.Name = "optcarregarSI"
        Me.optcarregarSI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcarregarSI.Properties.Appearance.Options.UseFont = True
        Me.optcarregarSI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim")})
        Me.optcarregarSI.Size = New System.Drawing.Size(286, 36)
        Me.optcarregarSI.TabIndex = 4
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl36.Controls.Add(Me.optTipoSincronizacao)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(292, 60)
        Me.GroupControl36.TabIndex = 7
        Me.GroupControl36.Text = "Tipo de Sincronização"
        '
        'optTipoSincronizacao
        '
        Me.optTipoSincronizacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipoSincronizacao.Location = New System.Drawing.Point(2, 22)
        Me.optTipoSincronizacao.Name = "optTipoSincronizacao"
        Me.optTipoSincronizacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipoSincronizacao.Properties.Appearance.Options.UseFont = True
        Me.optTipoSincronizacao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Aprovados"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.optTipoSincronizacao.Size = New System.Drawing.Size(288, 36)
        Me.optTipoSincronizacao.TabIndex = 4
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl24.Controls.Add(Me.PanelControl5)
        Me.GroupControl24.Controls.Add(Me.PanelControl7)
        Me.GroupControl24.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Testar Conexão", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.GroupControl24.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl24.Location = New System.Drawing.Point(0, 180)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(881, 126)
        Me.GroupControl24.TabIndex = 3
        Me.GroupControl24.Text = "Chaves para Integração API"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl26)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 73)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(877, 51)
        Me.PanelControl5.TabIndex = 1
        '
        'GroupControl26
        '
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl26.Controls.Add(Me.txtAPISecret)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl26.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(873, 47)
        Me.GroupControl26.TabIndex = 1
        Me.GroupControl26.Text = "API Secret"
        '
        'txtAPISecret
        '
        Me.txtAPISecret.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAPISecret.EditValue = ""
        Me.txtAPISecret.EnterMoveNextControl = True
        Me.txtAPISecret.Location = New System.Drawing.Point(2, 22)
        Me.txtAPISecret.Name = "txtAPISecret"
        Me.txtAPISecret.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAPISecret.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAPISecret.Properties.Appearance.Options.UseFont = True
        Me.txtAPISecret.Properties.Appearance.Options.UseForeColor = True
        Me.txtAPISecret.Properties.MaxLength = 100
        Me.txtAPISecret.Size = New System.Drawing.Size(869, 24)
        Me.txtAPISecret.TabIndex = 4
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl27)
        Me.PanelControl7.Controls.Add(Me.GroupControl29)
        Me.PanelControl7.Controls.Add(Me.GroupControl30)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(877, 51)
        Me.PanelControl7.TabIndex = 0
        '
        'GroupControl27
        '
        Me.GroupControl27.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl27.AppearanceCaption.Options.UseFont = True
        Me.GroupControl27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl27.Controls.Add(Me.txtAPIUser)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(582, 2)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(293, 47)
        Me.GroupControl27.TabIndex = 2
        Me.GroupControl27.Text = "API User"
        '
        'txtAPIUser
        '
        Me.txtAPIUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAPIUser.EditValue = ""
        Me.txtAPIUser.EnterMoveNextControl = True
        Me.txtAPIUser.Location = New System.Drawing.Point(2, 22)
        Me.txtAPIUser.Name = "txtAPIUser"
        Me.txtAPIUser.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAPIUser.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtAPIUser.Properties.Appearance.Options.UseFont = True
        Me.txtAPIUser.Properties.Appearance.Options.UseForeColor = True
        Me.txtAPIUser.Properties.MaxLength = 50
        Me.txtAPIUser.Size = New System.Drawing.Size(289, 24)
        Me.txtAPIUser.TabIndex = 4
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl29.Controls.Add(Me.txtClientScret)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(292, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(290, 47)
        Me.GroupControl29.TabIndex = 1
        Me.GroupControl29.Text = "Client Secret"
        '
        'txtClientScret
        '
        Me.txtClientScret.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtClientScret.EditValue = ""
        Me.txtClientScret.EnterMoveNextControl = True
        Me.txtClientScret.Location = New System.Drawing.Point(2, 22)
        Me.txtClientScret.Name = "txtClientScret"
        Me.txtClientScret.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientScret.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtClientScret.Properties.Appearance.Options.UseFont = True
        Me.txtClientScret.Properties.Appearance.Options.UseForeColor = True
        Me.txtClientScret.Properties.MaxLength = 50
        Me.txtClientScret.Size = New System.Drawing.Size(286, 24)
        Me.txtClientScret.TabIndex = 4
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GroupControl30.Controls.Add(Me.txtClientID)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(290, 47)
        Me.GroupControl30.TabIndex = 0
        Me.GroupControl30.Text = "Client ID"
        '
        'txtClientID
        '
        Me.txtClientID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtClientID.EditValue = ""
        Me.txtClientID.EnterMoveNextControl = True
        Me.txtClientID.Location = New System.Drawing.Point(2, 22)
        Me.txtClientID.Name = "txtClientID"
        Me.txtClientID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtClientID.Properties.Appearance.Options.UseFont = True
        Me.txtClientID.Properties.Appearance.Options.UseForeColor = True
        Me.txtClientID.Properties.MaxLength = 50
        Me.txtClientID.Size = New System.Drawing.Size(286, 24)
        Me.txtClientID.TabIndex = 4
        '
        'ComputadoresBindingSource
        '
        Me.ComputadoresBindingSource.DataMember = "computadores"
        Me.ComputadoresBindingSource.DataSource = Me.DsLogin
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMP_Parametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_Parametros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Parametros Marketplace"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtAtrib08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtAtrib07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtAtrib06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtAtrib05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtAtrib04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtAtrib03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtAtrib02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtAtrib01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtFTP_imagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtFTP_caminho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.optCompactar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.txtFTP_senha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtFTP_usuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtFTP_host.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.txtGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.spGarantia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.spPeso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.spAltura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.spLargura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.spComprimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.GroupControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl52.ResumeLayout(False)
        CType(Me.optconverter_kg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl45.ResumeLayout(False)
        CType(Me.optigualarprecos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.optPadraoDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl44.ResumeLayout(False)
        CType(Me.optSkuAntigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl43.ResumeLayout(False)
        CType(Me.optMargemDiferenciada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spMargemDiferenciada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.spManuseio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl47.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl49.ResumeLayout(False)
        CType(Me.optmotivorecusa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl54.ResumeLayout(False)
        CType(Me.optlojarecusatransferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.GroupControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl51.ResumeLayout(False)
        CType(Me.optexibirvalordanfe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.optLojaEmiteNFe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.opttipoitemnfe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.optverpdf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.cmbFormaPagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendapagtoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVenda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GroupControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl55.ResumeLayout(False)
        CType(Me.cmbCFOPForast.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NfecfopBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl56.ResumeLayout(False)
        CType(Me.cmbCFOPDentrost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl46.ResumeLayout(False)
        CType(Me.optitemdanfeetiqueta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.cmbCFOPForaE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.cmbCFOPDentroE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.cmbCFOPFora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.cmbCFOPDentro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.fraExclusivoVelmerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExclusivoVelmerex.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.optFonteEtiquetaPostagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraHUB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraHUB.ResumeLayout(False)
        CType(Me.opthub_integracao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraSistemaMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSistemaMarketplace.ResumeLayout(False)
        CType(Me.optmp_avancado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl48.ResumeLayout(False)
        CType(Me.optdataregistrovenda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConsistencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConsistencia.ResumeLayout(False)
        CType(Me.optconsistenciapedidovenda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTolerancia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTolerancia.ResumeLayout(False)
        CType(Me.calpercentualdivergencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerex.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.txtTesteLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl50.ResumeLayout(False)
        CType(Me.optcarregarINVOICED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEntregaInformada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEntregaInformada.ResumeLayout(False)
        CType(Me.optcarregarSI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.optTipoSincronizacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txtAPISecret.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.txtAPIUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.txtClientScret.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.txtClientID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComputadoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents sairButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbStatusB As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib08 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib07 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib06 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib04 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbStatusD As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib03 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbStatusE As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAtrib02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbStatusG As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl

    Friend WithEvents txtAtrib01 As DevExpress.XtraEditors.TextEdit

    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbRegra As DevExpress.XtraEditors.ComboBoxEdit

    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFTP_imagem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFTP_caminho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCompactar As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFTP_senha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFTP_usuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFTP_host As DevExpress.XtraEditors.TextEdit
    Private WithEvents txtChave As DevExpress.XtraEditors.TextEdit
    Private WithEvents Label33 As Label
    Private WithEvents txtHostname As DevExpress.XtraEditors.TextEdit
    Private WithEvents Label34 As Label
    Private WithEvents txtPorta As DevExpress.XtraEditors.TextEdit
    Private WithEvents Label35 As Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtGarantia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spGarantia As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spPeso As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spAltura As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spLargura As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spComprimento As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl52 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optconverter_kg As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl45 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optigualarprecos As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optPadraoDescricao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl44 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optSkuAntigo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl43 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optMargemDiferenciada As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents spMargemDiferenciada As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl38 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spManuseio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl33 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl47 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl49 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optmotivorecusa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl54 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optlojarecusatransferencia As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl51 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optexibirvalordanfe As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl31 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optLojaEmiteNFe As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl39 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents opttipoitemnfe As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl37 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optverpdf As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl35 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbFormaPagto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl28 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl55 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPForast As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl56 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPDentrost As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl46 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optitemdanfeetiqueta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl40 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPForaE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPDentroE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl34 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPFora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl32 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCFOPDentro As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents fraExclusivoVelmerex As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl42 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optFonteEtiquetaPostagem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraHUB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents opthub_integracao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraSistemaMarketplace As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optmp_avancado As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl48 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optdataregistrovenda As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraConsistencia As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optconsistenciapedidovenda As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraTolerancia As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calpercentualdivergencia As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents fraVelmerex As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Private WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Private WithEvents Label5 As Label
    Private WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Private WithEvents Label4 As Label
    Private WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtTesteLink As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl50 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optcarregarINVOICED As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraEntregaInformada As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optcarregarSI As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl36 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTipoSincronizacao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl24 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAPISecret As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl27 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAPIUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl29 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtClientScret As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl30 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtClientID As DevExpress.XtraEditors.TextEdit
    Private WithEvents btnListarHist As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnToken As DevExpress.XtraEditors.SimpleButton
    Private WithEvents txtMensagem As DevExpress.XtraEditors.MemoEdit
    Private WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Private WithEvents mmoMsgs As DevExpress.XtraEditors.MemoEdit
    Private WithEvents chkExcel As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents optLiveLicense As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ComputadoresBindingSource As BindingSource
    Friend WithEvents DsLogin As dsLogin
    Private WithEvents btnRefreshLog As DevExpress.XtraEditors.SimpleButton
    Private WithEvents OpenFileDialog1 As OpenFileDialog
    Private WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Private WithEvents Label2 As Label
    Private WithEvents txtseparador As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdPastasFTP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
