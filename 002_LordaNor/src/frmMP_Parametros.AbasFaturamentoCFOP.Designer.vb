Imports DevExpress.XtraEditors

Partial Class frmMP_Parametros
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        GroupControl49.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl49.AppearanceCaption.Options.UseFont = True
        GroupControl49.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl49.Controls.Add(optmotivorecusa)
        GroupControl49.Dock = DockStyle.Left
        GroupControl49.Location = New Point(324, 2)
        GroupControl49.Name = "GroupControl49"
        GroupControl49.Size = New Size(483, 52)
        GroupControl49.TabIndex = 5
        GroupControl49.Text = "Nesserário Declarar Motivo para Recusa de Atendimento e/ou Transferência"
        '
        'optmotivorecusa
        '
        optmotivorecusa.Dock = DockStyle.Fill
        optmotivorecusa.Location = New Point(2, 22)
        optmotivorecusa.Name = "optmotivorecusa"
        optmotivorecusa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optmotivorecusa.Properties.Appearance.Options.UseFont = True
        optmotivorecusa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        optmotivorecusa.Size = New Size(479, 28)
        optmotivorecusa.TabIndex = 4
        '
        'GroupControl54
        '
        GroupControl54.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl54.AppearanceCaption.Options.UseFont = True
        GroupControl54.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl54.Controls.Add(optlojarecusatransferencia)
        GroupControl54.Dock = DockStyle.Left
        GroupControl54.Location = New Point(2, 2)
        GroupControl54.Name = "GroupControl54"
        GroupControl54.Size = New Size(322, 52)
        GroupControl54.TabIndex = 4
        GroupControl54.Text = "Usuário pode Recusar a Transferência"
        '
        'optlojarecusatransferencia
        '
        optlojarecusatransferencia.Dock = DockStyle.Fill
        optlojarecusatransferencia.Location = New Point(2, 22)
        optlojarecusatransferencia.Name = "optlojarecusatransferencia"
        optlojarecusatransferencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optlojarecusatransferencia.Properties.Appearance.Options.UseFont = True
        optlojarecusatransferencia.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        optlojarecusatransferencia.Size = New Size(318, 28)
        optlojarecusatransferencia.TabIndex = 4
        '
        'XtraTabControl2
        '
        XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabControl2.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        XtraTabControl2.AppearancePage.Header.Options.UseFont = True
        XtraTabControl2.AppearancePage.Header.Options.UseForeColor = True
        XtraTabControl2.Dock = DockStyle.Top
        XtraTabControl2.Location = New Point(0, 365)
        XtraTabControl2.Name = "XtraTabControl2"
        XtraTabControl2.SelectedTabPage = XtraTabPage3
        XtraTabControl2.Size = New Size(881, 139)
        XtraTabControl2.TabIndex = 6
        XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {XtraTabPage3, XtraTabPage4})
        '
        'XtraTabPage3
        '
        XtraTabPage3.Controls.Add(PanelControl18)
        XtraTabPage3.Controls.Add(PanelControl9)
        XtraTabPage3.Name = "XtraTabPage3"
        XtraTabPage3.Size = New Size(879, 113)
        XtraTabPage3.Text = "Faturamento"
        '
        'PanelControl18
        '
        PanelControl18.Controls.Add(GroupControl51)
        PanelControl18.Dock = DockStyle.Top
        PanelControl18.Location = New Point(0, 56)
        PanelControl18.Name = "PanelControl18"
        PanelControl18.Size = New Size(879, 56)
        PanelControl18.TabIndex = 3
        '
        'GroupControl51
        '
        GroupControl51.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl51.AppearanceCaption.Options.UseFont = True
        GroupControl51.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl51.Controls.Add(optexibirvalordanfe)
        GroupControl51.Dock = DockStyle.Left
        GroupControl51.Location = New Point(2, 2)
        GroupControl51.Name = "GroupControl51"
        GroupControl51.Size = New Size(323, 52)
        GroupControl51.TabIndex = 5
        GroupControl51.Text = "Exibir Valor da NF-e no Danfe Etiqueta"
        '
        'optexibirvalordanfe
        '
        optexibirvalordanfe.Dock = DockStyle.Fill
        optexibirvalordanfe.Location = New Point(2, 22)
        optexibirvalordanfe.Name = "optexibirvalordanfe"
        optexibirvalordanfe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optexibirvalordanfe.Properties.Appearance.Options.UseFont = True
        optexibirvalordanfe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não")})
        optexibirvalordanfe.Size = New Size(319, 28)
        optexibirvalordanfe.TabIndex = 4
        '
        'PanelControl9
        '
        PanelControl9.Controls.Add(GroupControl31)
        PanelControl9.Controls.Add(GroupControl39)
        PanelControl9.Controls.Add(GroupControl37)
        PanelControl9.Controls.Add(GroupControl35)
        PanelControl9.Controls.Add(GroupControl28)
        PanelControl9.Dock = DockStyle.Top
        PanelControl9.Location = New Point(0, 0)
        PanelControl9.Name = "PanelControl9"
        PanelControl9.Size = New Size(879, 56)
        PanelControl9.TabIndex = 2
        '
        'GroupControl31
        '
        GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl31.AppearanceCaption.Options.UseFont = True
        GroupControl31.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl31.Controls.Add(optLojaEmiteNFe)
        GroupControl31.Dock = DockStyle.Left
        GroupControl31.Location = New Point(647, 2)
        GroupControl31.Name = "GroupControl31"
        GroupControl31.Size = New Size(161, 52)
        GroupControl31.TabIndex = 4
        GroupControl31.Text = "Loja Emite NF-e"
        '
        'optLojaEmiteNFe
        '
        optLojaEmiteNFe.Dock = DockStyle.Fill
        optLojaEmiteNFe.Location = New Point(2, 22)
        optLojaEmiteNFe.Name = "optLojaEmiteNFe"
        optLojaEmiteNFe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optLojaEmiteNFe.Properties.Appearance.Options.UseFont = True
        optLojaEmiteNFe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não")})
        optLojaEmiteNFe.Size = New Size(157, 28)
        optLojaEmiteNFe.TabIndex = 4
        '
        'GroupControl39
        '
        GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl39.AppearanceCaption.Options.UseFont = True
        GroupControl39.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl39.Controls.Add(opttipoitemnfe)
        GroupControl39.Dock = DockStyle.Left
        GroupControl39.Location = New Point(486, 2)
        GroupControl39.Name = "GroupControl39"
        GroupControl39.Size = New Size(161, 52)
        GroupControl39.TabIndex = 3
        GroupControl39.Text = "Item na NF-e"
        '
        'opttipoitemnfe
        '
        opttipoitemnfe.Dock = DockStyle.Fill
        opttipoitemnfe.Location = New Point(2, 22)
        opttipoitemnfe.Name = "opttipoitemnfe"
        opttipoitemnfe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        opttipoitemnfe.Properties.Appearance.Options.UseFont = True
        opttipoitemnfe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "Filho"), New DevExpress.XtraEditors.Controls.RadioGroupItem("P", "Pai")})
        opttipoitemnfe.Size = New Size(157, 28)
        opttipoitemnfe.TabIndex = 4
        '
        'GroupControl37
        '
        GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl37.AppearanceCaption.Options.UseFont = True
        GroupControl37.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl37.Controls.Add(optverpdf)
        GroupControl37.Dock = DockStyle.Left
        GroupControl37.Location = New Point(325, 2)
        GroupControl37.Name = "GroupControl37"
        GroupControl37.Size = New Size(161, 52)
        GroupControl37.TabIndex = 2
        GroupControl37.Text = "Visualizar PDF"
        '
        'optverpdf
        '
        optverpdf.Dock = DockStyle.Fill
        optverpdf.Location = New Point(2, 22)
        optverpdf.Name = "optverpdf"
        optverpdf.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optverpdf.Properties.Appearance.Options.UseFont = True
        optverpdf.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {
            New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim"),
            New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não")
        })
        optverpdf.Size = New Size(157, 28)
        optverpdf.TabIndex = 4
        '
        'GroupControl35
        '
        GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl35.AppearanceCaption.Options.UseFont = True
        GroupControl35.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl35.Controls.Add(cmbFormaPagto)
        GroupControl35.Dock = DockStyle.Left
        GroupControl35.Location = New Point(164, 2)
        GroupControl35.Name = "GroupControl35"
        GroupControl35.Size = New Size(161, 52)
        GroupControl35.TabIndex = 1
        GroupControl35.Text = "Forma de Pagamento"
        '
        'cmbFormaPagto
        '
        cmbFormaPagto.Location = New Point(5, 24)
        cmbFormaPagto.Name = "cmbFormaPagto"
        cmbFormaPagto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbFormaPagto.Properties.Appearance.Options.UseFont = True
        cmbFormaPagto.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbFormaPagto.Properties.AppearanceDropDown.Options.UseFont = True
        cmbFormaPagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbFormaPagto.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbFormaPagto.Properties.DataSource = VendapagtoBindingSource
        cmbFormaPagto.Properties.DisplayMember = "descricao"
        cmbFormaPagto.Properties.DropDownRows = 15
        cmbFormaPagto.Properties.NullText = ""
        cmbFormaPagto.Properties.ValueMember = "codigo"
        cmbFormaPagto.Size = New Size(152, 24)
        cmbFormaPagto.TabIndex = 4
        '
        'VendapagtoBindingSource
        '
        VendapagtoBindingSource.DataMember = "venda_pagto"
        VendapagtoBindingSource.DataSource = DsVenda
        '
        'DsVenda
        '
        DsVenda.DataSetName = "dsVenda"
        DsVenda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl28
        '
        GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl28.AppearanceCaption.Options.UseFont = True
        GroupControl28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl28.Controls.Add(LookUpEdit1)
        GroupControl28.Dock = DockStyle.Left
        GroupControl28.Location = New Point(2, 2)
        GroupControl28.Name = "GroupControl28"
        GroupControl28.Size = New Size(162, 52)
        GroupControl28.TabIndex = 0
        GroupControl28.Text = "Loja Virtual Padrão"
        '
        'LookUpEdit1
        '
        LookUpEdit1.Location = New Point(5, 25)
        LookUpEdit1.Name = "LookUpEdit1"
        LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LookUpEdit1.Properties.Appearance.Options.UseFont = True
        LookUpEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LookUpEdit1.Properties.AppearanceDropDown.Options.UseFont = True
        LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        LookUpEdit1.Properties.DataSource = LojaBindingSource
        LookUpEdit1.Properties.DisplayMember = "fantasia"
        LookUpEdit1.Properties.DropDownRows = 15
        LookUpEdit1.Properties.NullText = ""
        LookUpEdit1.Properties.ValueMember = "codigo"
        LookUpEdit1.Size = New Size(152, 24)
        LookUpEdit1.TabIndex = 3
        '
        'LojaBindingSource
        '
        LojaBindingSource.DataMember = "loja"
        LojaBindingSource.DataSource = DsCadastros
        '
        'DsCadastros
        '
        DsCadastros.DataSetName = "dsCadastros"
        DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XtraTabPage4
        '
        XtraTabPage4.Controls.Add(PanelControl14)
        XtraTabPage4.Controls.Add(PanelControl10)
        XtraTabPage4.Name = "XtraTabPage4"
        XtraTabPage4.Size = New Size(879, 113)
        XtraTabPage4.Text = "CFOP´s"
        '
        'PanelControl14
        '
        PanelControl14.Controls.Add(GroupControl55)
        PanelControl14.Controls.Add(GroupControl56)
        PanelControl14.Dock = DockStyle.Top
        PanelControl14.Location = New Point(0, 56)
        PanelControl14.Name = "PanelControl14"
        PanelControl14.Size = New Size(879, 56)
        PanelControl14.TabIndex = 4
        '
        'GroupControl55
        '
        GroupControl55.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl55.AppearanceCaption.Options.UseFont = True
        GroupControl55.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl55.Controls.Add(cmbCFOPForast)
        GroupControl55.Dock = DockStyle.Left
        GroupControl55.Location = New Point(164, 2)
        GroupControl55.Name = "GroupControl55"
        GroupControl55.Size = New Size(161, 52)
        GroupControl55.TabIndex = 1
        GroupControl55.Text = "CFOP Fora Estado ST"
        '
        'cmbCFOPForast
        '
        cmbCFOPForast.Location = New Point(5, 24)
        cmbCFOPForast.Name = "cmbCFOPForast"
        cmbCFOPForast.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPForast.Properties.Appearance.Options.UseFont = True
        cmbCFOPForast.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPForast.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPForast.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPForast.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPForast.Properties.DataSource = NfecfopBindingSource
        cmbCFOPForast.Properties.DisplayMember = "codigo"
        cmbCFOPForast.Properties.DropDownRows = 15
        cmbCFOPForast.Properties.NullText = ""
        cmbCFOPForast.Properties.ValueMember = "codigo"
        cmbCFOPForast.Size = New Size(151, 24)
        cmbCFOPForast.TabIndex = 4
        '
        'NfecfopBindingSource
        '
        NfecfopBindingSource.DataMember = "nfe_cfop"
        NfecfopBindingSource.DataSource = DsNFE
        '
        'DsNFE
        '
        DsNFE.DataSetName = "dsNFE"
        DsNFE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl56
        '
        GroupControl56.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl56.AppearanceCaption.Options.UseFont = True
        GroupControl56.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl56.Controls.Add(cmbCFOPDentrost)
        GroupControl56.Dock = DockStyle.Left
        GroupControl56.Location = New Point(2, 2)
        GroupControl56.Name = "GroupControl56"
        GroupControl56.Size = New Size(162, 52)
        GroupControl56.TabIndex = 0
        GroupControl56.Text = "CFOP Dentro Estado ST"
        '
        'cmbCFOPDentrost
        '
        cmbCFOPDentrost.Location = New Point(5, 25)
        cmbCFOPDentrost.Name = "cmbCFOPDentrost"
        cmbCFOPDentrost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentrost.Properties.Appearance.Options.UseFont = True
        cmbCFOPDentrost.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentrost.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPDentrost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPDentrost.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPDentrost.Properties.DataSource = NfecfopBindingSource
        cmbCFOPDentrost.Properties.DisplayMember = "codigo"
        cmbCFOPDentrost.Properties.DropDownRows = 15
        cmbCFOPDentrost.Properties.NullText = ""
        cmbCFOPDentrost.Properties.ValueMember = "codigo"
        cmbCFOPDentrost.Size = New Size(152, 24)
        cmbCFOPDentrost.TabIndex = 3
        '
        'PanelControl10
        '
        PanelControl10.Controls.Add(GroupControl46)
        PanelControl10.Controls.Add(GroupControl40)
        PanelControl10.Controls.Add(GroupControl41)
        PanelControl10.Controls.Add(GroupControl34)
        PanelControl10.Controls.Add(GroupControl32)
        PanelControl10.Dock = DockStyle.Top
        PanelControl10.Location = New Point(0, 0)
        PanelControl10.Name = "PanelControl10"
        PanelControl10.Size = New Size(879, 56)
        PanelControl10.TabIndex = 3
        '
        'GroupControl46
        '
        GroupControl46.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl46.AppearanceCaption.Options.UseFont = True
        GroupControl46.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl46.Controls.Add(optitemdanfeetiqueta)
        GroupControl46.Dock = DockStyle.Left
        GroupControl46.Location = New Point(647, 2)
        GroupControl46.Name = "GroupControl46"
        GroupControl46.Size = New Size(161, 52)
        GroupControl46.TabIndex = 5
        GroupControl46.Text = "Item no Danfe Etiqueta"
        '
        'optitemdanfeetiqueta
        '
        optitemdanfeetiqueta.Dock = DockStyle.Fill
        optitemdanfeetiqueta.Location = New Point(2, 22)
        optitemdanfeetiqueta.Name = "optitemdanfeetiqueta"
        optitemdanfeetiqueta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optitemdanfeetiqueta.Properties.Appearance.Options.UseFont = True
        optitemdanfeetiqueta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não")})
        optitemdanfeetiqueta.Size = New Size(157, 28)
        optitemdanfeetiqueta.TabIndex = 6
        '
        'GroupControl40
        '
        GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl40.AppearanceCaption.Options.UseFont = True
        GroupControl40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl40.Controls.Add(cmbCFOPForaE)
        GroupControl40.Dock = DockStyle.Left
        GroupControl40.Location = New Point(486, 2)
        GroupControl40.Name = "GroupControl40"
        GroupControl40.Size = New Size(161, 52)
        GroupControl40.TabIndex = 3
        GroupControl40.Text = "CFOP Entrada Fora"
        '
        'cmbCFOPForaE
        '
        cmbCFOPForaE.Location = New Point(5, 24)
        cmbCFOPForaE.Name = "cmbCFOPForaE"
        cmbCFOPForaE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPForaE.Properties.Appearance.Options.UseFont = True
        cmbCFOPForaE.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPForaE.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPForaE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPForaE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPForaE.Properties.DataSource = NfecfopBindingSource
        cmbCFOPForaE.Properties.DisplayMember = "codigo"
        cmbCFOPForaE.Properties.DropDownRows = 15
        cmbCFOPForaE.Properties.NullText = ""
        cmbCFOPForaE.Properties.ValueMember = "codigo"
        cmbCFOPForaE.Size = New Size(151, 24)
        cmbCFOPForaE.TabIndex = 4
        '
        'GroupControl41
        '
        GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl41.AppearanceCaption.Options.UseFont = True
        GroupControl41.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl41.Controls.Add(cmbCFOPDentroE)
        GroupControl41.Dock = DockStyle.Left
        GroupControl41.Location = New Point(325, 2)
        GroupControl41.Name = "GroupControl41"
        GroupControl41.Size = New Size(161, 52)
        GroupControl41.TabIndex = 2
        GroupControl41.Text = "CFOP Entrada Dentro"
        '
        'cmbCFOPDentroE
        '
        cmbCFOPDentroE.Location = New Point(5, 25)
        cmbCFOPDentroE.Name = "cmbCFOPDentroE"
        cmbCFOPDentroE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentroE.Properties.Appearance.Options.UseFont = True
        cmbCFOPDentroE.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentroE.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPDentroE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPDentroE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPDentroE.Properties.DataSource = NfecfopBindingSource
        cmbCFOPDentroE.Properties.DisplayMember = "codigo"
        cmbCFOPDentroE.Properties.DropDownRows = 15
        cmbCFOPDentroE.Properties.NullText = ""
        cmbCFOPDentroE.Properties.ValueMember = "codigo"
        cmbCFOPDentroE.Size = New Size(152, 24)
        cmbCFOPDentroE.TabIndex = 3
        '
        'GroupControl34
        '
        GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl34.AppearanceCaption.Options.UseFont = True
        GroupControl34.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl34.Controls.Add(cmbCFOPFora)
        GroupControl34.Dock = DockStyle.Left
        GroupControl34.Location = New Point(164, 2)
        GroupControl34.Name = "GroupControl34"
        GroupControl34.Size = New Size(161, 52)
        GroupControl34.TabIndex = 1
        GroupControl34.Text = "CFOP Fora do Estado"
        '
        'cmbCFOPFora
        '
        cmbCFOPFora.Location = New Point(5, 24)
        cmbCFOPFora.Name = "cmbCFOPFora"
        cmbCFOPFora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPFora.Properties.Appearance.Options.UseFont = True
        cmbCFOPFora.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPFora.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPFora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPFora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPFora.Properties.DataSource = NfecfopBindingSource
        cmbCFOPFora.Properties.DisplayMember = "codigo"
        cmbCFOPFora.Properties.DropDownRows = 15
        cmbCFOPFora.Properties.NullText = ""
        cmbCFOPFora.Properties.ValueMember = "codigo"
        cmbCFOPFora.Size = New Size(151, 24)
        cmbCFOPFora.TabIndex = 4
        '
        'GroupControl32
        '
        GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl32.AppearanceCaption.Options.UseFont = True
        GroupControl32.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl32.Controls.Add(cmbCFOPDentro)
        GroupControl32.Dock = DockStyle.Left
        GroupControl32.Location = New Point(2, 2)
        GroupControl32.Name = "GroupControl32"
        GroupControl32.Size = New Size(162, 52)
        GroupControl32.TabIndex = 0
        GroupControl32.Text = "CFOP Dentro do Estado"
        '
        'cmbCFOPDentro
        '
        cmbCFOPDentro.Location = New Point(5, 25)
        cmbCFOPDentro.Name = "cmbCFOPDentro"
        cmbCFOPDentro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentro.Properties.Appearance.Options.UseFont = True
        cmbCFOPDentro.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbCFOPDentro.Properties.AppearanceDropDown.Options.UseFont = True
        cmbCFOPDentro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cmbCFOPDentro.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "CFOP", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        cmbCFOPDentro.Properties.DataSource = NfecfopBindingSource
        cmbCFOPDentro.Properties.DisplayMember = "codigo"
        cmbCFOPDentro.Properties.DropDownRows = 15
        cmbCFOPDentro.Properties.NullText = ""
        cmbCFOPDentro.Properties.ValueMember = "codigo"
        cmbCFOPDentro.Size = New Size(152, 24)
        cmbCFOPDentro.TabIndex = 3
        '
        'XtraTabPage2
        '
        XtraTabPage2.Controls.Add(fraExclusivoVelmerex)
        XtraTabPage2.Controls.Add(PanelControl12)
        XtraTabPage2.Controls.Add(fraVelmerex)
        XtraTabPage2.Controls.Add(PanelControl11)
        XtraTabPage2.Controls.Add(GroupControl24)
        XtraTabPage2.Controls.Add(GroupControl10)
        XtraTabPage2.Name = "XtraTabPage2"
        XtraTabPage2.Size = New Size(881, 632)
        XtraTabPage2.Text = "Configurações"
        '
        'fraExclusivoVelmerex
        '
        fraExclusivoVelmerex.Controls.Add(PanelControl15)
        fraExclusivoVelmerex.Dock = DockStyle.Top
        fraExclusivoVelmerex.Location = New Point(0, 434)
        fraExclusivoVelmerex.Name = "fraExclusivoVelmerex"
        fraExclusivoVelmerex.Size = New Size(881, 68)
        fraExclusivoVelmerex.TabIndex = 8
        '
        'PanelControl15
        '
        PanelControl15.Controls.Add(GroupControl42)
        PanelControl15.Controls.Add(fraHUB)
        PanelControl15.Controls.Add(fraSistemaMarketplace)
        PanelControl15.Dock = DockStyle.Top
        PanelControl15.Location = New Point(2, 2)
        PanelControl15.Name = "PanelControl15"
        PanelControl15.Size = New Size(877, 64)
        PanelControl15.TabIndex = 7
        '
        'GroupControl42
        '
        GroupControl42.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl42.AppearanceCaption.Options.UseFont = True
        GroupControl42.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl42.Controls.Add(optFonteEtiquetaPostagem)
        GroupControl42.Dock = DockStyle.Fill
        GroupControl42.Location = New Point(582, 2)
        GroupControl42.Name = "GroupControl42"
        GroupControl42.Size = New Size(293, 60)
        GroupControl42.TabIndex = 8
        GroupControl42.Text = "Fonte de Etiquetas de Postagem"
        '
        'optFonteEtiquetaPostagem
        '
        optFonteEtiquetaPostagem.Dock = DockStyle.Fill
        optFonteEtiquetaPostagem.Location = New Point(2, 22)
        optFonteEtiquetaPostagem.Name = "optFonteEtiquetaPostagem"
        optFonteEtiquetaPostagem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optFonteEtiquetaPostagem.Properties.Appearance.Options.UseFont = True
        optFonteEtiquetaPostagem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "A partir do Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "API de Documentos")})
        optFonteEtiquetaPostagem.Size = New Size(289, 36)
        optFonteEtiquetaPostagem.TabIndex = 4
        '
        'fraHUB
        '
        fraHUB.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraHUB.AppearanceCaption.Options.UseFont = True
        fraHUB.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        fraHUB.Controls.Add(opthub_integracao)
        fraHUB.Dock = DockStyle.Left
        fraHUB.Location = New Point(292, 2)
        fraHUB.Name = "fraHUB"
        fraHUB.Size = New Size(290, 60)
        fraHUB.TabIndex = 3
        fraHUB.Text = "HUB de Integração"
        '
        'opthub_integracao
        '
        opthub_integracao.Dock = DockStyle.Fill
        opthub_integracao.Location = New Point(2, 22)
        opthub_integracao.Name = "opthub_integracao"
        opthub_integracao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        opthub_integracao.Properties.Appearance.Options.UseFont = True
        opthub_integracao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Plugg.To")})
        opthub_integracao.Size = New Size(286, 36)
        opthub_integracao.TabIndex = 4
        '
        'fraSistemaMarketplace
        '
        fraSistemaMarketplace.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraSistemaMarketplace.AppearanceCaption.Options.UseFont = True
        fraSistemaMarketplace.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        fraSistemaMarketplace.Controls.Add(optmp_avancado)
        fraSistemaMarketplace.Dock = DockStyle.Left
        fraSistemaMarketplace.Location = New Point(2, 2)
        fraSistemaMarketplace.Name = "fraSistemaMarketplace"
        fraSistemaMarketplace.Size = New Size(290, 60)
        fraSistemaMarketplace.TabIndex = 7
        fraSistemaMarketplace.Text = "Sistema de Marketplace"
        '
        'optmp_avancado
        '
        optmp_avancado.Dock = DockStyle.Fill
        optmp_avancado.Location = New Point(2, 22)
        optmp_avancado.Name = "optmp_avancado"
        optmp_avancado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optmp_avancado.Properties.Appearance.Options.UseFont = True
        optmp_avancado.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Padrão"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Avançado")})
        optmp_avancado.Size = New Size(286, 36)
        optmp_avancado.TabIndex = 4
        '
        'PanelControl12
        '
        PanelControl12.Controls.Add(GroupControl48)
        PanelControl12.Controls.Add(fraConsistencia)
        PanelControl12.Controls.Add(fraTolerancia)
        PanelControl12.Dock = DockStyle.Top
        PanelControl12.Location = New Point(0, 370)
        PanelControl12.Name = "PanelControl12"
        PanelControl12.Size = New Size(881, 64)
        PanelControl12.TabIndex = 6
        '
        'GroupControl48
        '
        GroupControl48.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl48.AppearanceCaption.Options.UseFont = True
        GroupControl48.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GroupControl48.Controls.Add(optdataregistrovenda)
        GroupControl48.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        GroupControl48.Dock = DockStyle.Fill
        GroupControl48.Location = New Point(584, 2)
        GroupControl48.Name = "GroupControl48"
        GroupControl48.Size = New Size(295, 60)
        GroupControl48.TabIndex = 6
        GroupControl48.Text = "Gravar Venda usando Data:"
        '
        'optdataregistrovenda
        '
        optdataregistrovenda.Dock = DockStyle.Fill
        optdataregistrovenda.Location = New Point(2, 22)
        optdataregistrovenda.Name = "optdataregistrovenda"
        optdataregistrovenda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        optdataregistrovenda.Properties.Appearance.Options.UseFont = True
        optdataregistrovenda.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Emissão da NF-e"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Venda Marketplace")})
        optdataregistrovenda.Size = New Size(291, 36)
        optdataregistrovenda.TabIndex = 6
        '
        'fraConsistencia
        '
        fraConsistencia.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraConsistencia.AppearanceCaption.Options.UseFont = True
        fraConsistencia.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        fraConsistencia.Controls.Add(optconsistenciapedidovenda)
        fraConsistencia.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("?", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        fraConsistencia.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        fraConsistencia.Dock = DockStyle.Left
        fraConsistencia.Location = New Point(294, 2)
        fraConsistencia.Name = "fraConsistencia"
        fraConsistencia.Size = New Size(290, 60)
        fraConsistencia.TabIndex = 5
        fraConsistencia.Text = "Verificar Consistência do Pedido"
        '
        'optconsistenciapedidovenda
        '
        optconsistenciapedidovenda.Dock = DockStyle.Fill
        optconsistenciapedidovenda.Location = New Point(2, 22)
        optconsistenciapedidovenda.Name = "optconsistenciapedidovenda"
    End Sub
End Class
