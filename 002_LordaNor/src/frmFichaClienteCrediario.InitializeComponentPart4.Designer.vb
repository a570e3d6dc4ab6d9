Partial Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFichaClienteCrediario))
        Me.fraCelular.Name = "fraCelular"
        Me.fraCelular.Size = New System.Drawing.Size(111, 44)
        Me.fraCelular.TabIndex = 0
        Me.fraCelular.Text = "Celular"
        '
        'txtFoneCel
        '
        Me.txtFoneCel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "fonecelular", True))
        Me.txtFoneCel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneCel.EditValue = ""
        Me.txtFoneCel.EnterMoveNextControl = True
        Me.txtFoneCel.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneCel.Name = "txtFoneCel"
        Me.txtFoneCel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneCel.Properties.Appearance.Options.UseFont = True
        Me.txtFoneCel.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneCel.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtFoneCel.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtFoneCel.Properties.MaskSettings.Set("mask", "\([1-9]{2}\)\ [7-9][0-9]{4}\-[0-9]{4}")
        Me.txtFoneCel.Properties.MaxLength = 20
        Me.txtFoneCel.Size = New System.Drawing.Size(107, 22)
        Me.txtFoneCel.TabIndex = 2
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.txtEmail)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl25.Location = New System.Drawing.Point(500, 2)
        Me.GroupControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(492, 44)
        Me.GroupControl25.TabIndex = 2
        Me.GroupControl25.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "email", True))
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(2, 22)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.Mask.EditMask = "[_.a-z0-9-]+@[-.a-zA-Z0-9]+(\.[-.a-zA-Z0-9]+)*\.(com|edu|info|gov|int|mil|net|org|" &
    "biz|name|museum|coop|aero|pro|tv|[a-zA-Z]{2})"
        Me.txtEmail.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(488, 22)
        Me.txtEmail.TabIndex = 4
        '
        'fraFoneCom
        '
        Me.fraFoneCom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneCom.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFoneCom.AppearanceCaption.Options.UseFont = True
        Me.fraFoneCom.AppearanceCaption.Options.UseForeColor = True
        Me.fraFoneCom.Controls.Add(Me.txtFoneCom)
        Me.fraFoneCom.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneCom.Location = New System.Drawing.Point(2, 2)
        Me.fraFoneCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneCom.Name = "fraFoneCom"
        Me.fraFoneCom.Size = New System.Drawing.Size(148, 44)
        Me.fraFoneCom.TabIndex = 0
        Me.fraFoneCom.Text = "Fone Comercial"
        '
        'txtFoneCom
        '
        Me.txtFoneCom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "fonecom", True))
        Me.txtFoneCom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneCom.EditValue = ""
        Me.txtFoneCom.EnterMoveNextControl = True
        Me.txtFoneCom.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneCom.Name = "txtFoneCom"
        Me.txtFoneCom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneCom.Properties.Appearance.Options.UseFont = True
        Me.txtFoneCom.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneCom.Properties.Mask.EditMask = "\([1-9]{2}\)\ [1-9][0-9]{3}\-[0-9]{4}"
        Me.txtFoneCom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneCom.Properties.MaxLength = 20
        Me.txtFoneCom.Size = New System.Drawing.Size(144, 22)
        Me.txtFoneCom.TabIndex = 2
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl36)
        Me.PanelControl11.Controls.Add(Me.GroupControl37)
        Me.PanelControl11.Controls.Add(Me.GroupControl38)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(90, 348)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(994, 48)
        Me.PanelControl11.TabIndex = 4
        '
        'GroupControl36
        '
        Me.GroupControl36.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl36.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl36.AppearanceCaption.Options.UseFont = True
        Me.GroupControl36.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl36.Controls.Add(Me.cmbEstado)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(851, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(141, 44)
        Me.GroupControl36.TabIndex = 2
        Me.GroupControl36.Text = "Estado"
        '
        'cmbEstado
        '
        Me.cmbEstado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "estado", True))
        Me.cmbEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEstado.EnterMoveNextControl = True
        Me.cmbEstado.Location = New System.Drawing.Point(2, 22)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEstado.Properties.Appearance.Options.UseFont = True
        Me.cmbEstado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEstado.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Estado", 36, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEstado.Properties.DataSource = Me.AestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.DropDownRows = 12
        Me.cmbEstado.Properties.NullText = ""
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Size = New System.Drawing.Size(137, 22)
        Me.cmbEstado.TabIndex = 20
        '
        'GroupControl37
        '
        Me.GroupControl37.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl37.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl37.AppearanceCaption.Options.UseFont = True
        Me.GroupControl37.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl37.Controls.Add(Me.txtCidade)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(500, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(351, 44)
        Me.GroupControl37.TabIndex = 1
        Me.GroupControl37.Text = "Cidade"
        '
        'txtCidade
        '
        Me.txtCidade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "cidade", True))
        Me.txtCidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCidade.EditValue = ""
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(2, 22)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCidade.Properties.Appearance.Options.UseFont = True
        Me.txtCidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Properties.MaxLength = 40
        Me.txtCidade.Size = New System.Drawing.Size(347, 22)
        Me.txtCidade.TabIndex = 10
        '
        'GroupControl38
        '
        Me.GroupControl38.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl38.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl38.AppearanceCaption.Options.UseFont = True
        Me.GroupControl38.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl38.Controls.Add(Me.txtBairro)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(498, 44)
        Me.GroupControl38.TabIndex = 0
        Me.GroupControl38.Text = "Bairro"
        '
        'txtBairro
        '
        Me.txtBairro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "bairro", True))
        Me.txtBairro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBairro.EditValue = ""
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(2, 22)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBairro.Properties.Appearance.Options.UseFont = True
        Me.txtBairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Properties.MaxLength = 40
        Me.txtBairro.Size = New System.Drawing.Size(494, 22)
        Me.txtBairro.TabIndex = 8
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl30)
        Me.PanelControl10.Controls.Add(Me.GroupControl31)
        Me.PanelControl10.Controls.Add(Me.GroupControl32)
        Me.PanelControl10.Controls.Add(Me.GroupControl33)
        Me.PanelControl10.Controls.Add(Me.SimpleButton1)
        Me.PanelControl10.Controls.Add(Me.GroupControl35)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(90, 300)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(994, 48)
        Me.PanelControl10.TabIndex = 3
        '
        'GroupControl30
        '
        Me.GroupControl30.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl30.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl30.AppearanceCaption.Options.UseFont = True
        Me.GroupControl30.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl30.Controls.Add(Me.txtComplemento)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(851, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(141, 44)
        Me.GroupControl30.TabIndex = 4
        Me.GroupControl30.Text = "Complemento"
        '
        'txtComplemento
        '
        Me.txtComplemento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "complemento", True))
        Me.txtComplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComplemento.EditValue = ""
        Me.txtComplemento.EnterMoveNextControl = True
        Me.txtComplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(137, 22)
        Me.txtComplemento.TabIndex = 12
        '
        'GroupControl31
        '
        Me.GroupControl31.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl31.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl31.AppearanceCaption.Options.UseFont = True
        Me.GroupControl31.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl31.Controls.Add(Me.txtNumero)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(783, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(68, 44)
        Me.GroupControl31.TabIndex = 3
        Me.GroupControl31.Text = "Número"
        '
        'txtNumero
        '
        Me.txtNumero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "numero", True))
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EditValue = ""
        Me.txtNumero.EnterMoveNextControl = True
        Me.txtNumero.Location = New System.Drawing.Point(2, 22)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(64, 22)
        Me.txtNumero.TabIndex = 10
        '
        'GroupControl32
        '
        Me.GroupControl32.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl32.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl32.AppearanceCaption.Options.UseFont = True
        Me.GroupControl32.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl32.Controls.Add(Me.txtLogradouro)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(273, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(510, 44)
        Me.GroupControl32.TabIndex = 2
        Me.GroupControl32.Text = "Logradouro"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "logradouro", True))
        Me.txtLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogradouro.EditValue = ""
        Me.txtLogradouro.EnterMoveNextControl = True
        Me.txtLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.txtLogradouro.Size = New System.Drawing.Size(506, 22)
        Me.txtLogradouro.TabIndex = 8
        '
        'GroupControl33
        '
        Me.GroupControl33.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl33.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl33.AppearanceCaption.Options.UseFont = True
        Me.GroupControl33.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl33.Controls.Add(Me.cmbTipoLogradouro)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(150, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(123, 44)
        Me.GroupControl33.TabIndex = 1
        Me.GroupControl33.Text = "Tipo"
        '
        'cmbTipoLogradouro
        '
        Me.cmbTipoLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "tipologradouro", True))
        Me.cmbTipoLogradouro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbTipoLogradouro.EditValue = ""
        Me.cmbTipoLogradouro.EnterMoveNextControl = True
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(2, 22)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoLogradouro.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoLogradouro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoLogradouro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmbTipoLogradouro.Properties.MaxLength = 10
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(119, 22)
        Me.cmbTipoLogradouro.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(113, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(37, 44)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.ToolTip = "Incluir"
        '
        'GroupControl35
        '
        Me.GroupControl35.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl35.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl35.AppearanceCaption.Options.UseFont = True
        Me.GroupControl35.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl35.Controls.Add(Me.txtCEP)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(111, 44)
        Me.GroupControl35.TabIndex = 0
        Me.GroupControl35.Text = "CEP"
        '
        'txtCEP
        '
        Me.txtCEP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "cep", True))
        Me.txtCEP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCEP.EditValue = ""
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(2, 22)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCEP.Properties.Appearance.Options.UseFont = True
        Me.txtCEP.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.RegExpMaskManager))
        Me.txtCEP.Properties.MaskSettings.Set("allowBlankInput", True)
        Me.txtCEP.Properties.MaskSettings.Set("mask", "\d\d\d\d\d\-\d\d\d")
        Me.txtCEP.Size = New System.Drawing.Size(107, 22)
        Me.txtCEP.TabIndex = 1
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl7)
        Me.PanelControl6.Controls.Add(Me.GroupControl24)
        Me.PanelControl6.Controls.Add(Me.GroupControl13)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(90, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(994, 55)
        Me.PanelControl6.TabIndex = 0
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.Controls.Add(Me.lblNegativado)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl24.Location = New System.Drawing.Point(764, 2)
        Me.GroupControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(113, 51)
        Me.GroupControl24.TabIndex = 9
        Me.GroupControl24.Text = "Negativado"
        '
        'lblNegativado
        '
        Me.lblNegativado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegativado.Appearance.Options.UseFont = True
        Me.lblNegativado.Appearance.Options.UseTextOptions = True
        Me.lblNegativado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNegativado.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNegativado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblNegativado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNegativado.Location = New System.Drawing.Point(2, 22)
        Me.lblNegativado.Name = "lblNegativado"
        Me.lblNegativado.Size = New System.Drawing.Size(109, 27)
        Me.lblNegativado.TabIndex = 0
        Me.lblNegativado.Text = "NÃO"
        '
        'GroupControl13
        '
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.Controls.Add(Me.lblBloqueio)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl13.Location = New System.Drawing.Point(877, 2)
        Me.GroupControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(115, 51)
        Me.GroupControl13.TabIndex = 8
        Me.GroupControl13.Text = "Bloqueio"
        '
        'lblBloqueio
        '
        Me.lblBloqueio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBloqueio.Appearance.Options.UseFont = True
        Me.lblBloqueio.Appearance.Options.UseTextOptions = True
        Me.lblBloqueio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBloqueio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblBloqueio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBloqueio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBloqueio.Location = New System.Drawing.Point(2, 22)
        Me.lblBloqueio.Name = "lblBloqueio"
        Me.lblBloqueio.Size = New System.Drawing.Size(111, 27)
        Me.lblBloqueio.TabIndex = 1
        Me.lblBloqueio.Text = "CONSULTAR"
        '
        'GroupControl40
        '
        Me.GroupControl40.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl40.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl40.AppearanceCaption.Options.UseFont = True
        Me.GroupControl40.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl40.Controls.Add(Me.txtContatoComercial)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl40.Location = New System.Drawing.Point(150, 2)
        Me.GroupControl40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(350, 44)
        Me.GroupControl40.TabIndex = 1
        Me.GroupControl40.Text = "Contato Comercial"
        '
        'txtContatoComercial
        '
        Me.txtContatoComercial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "contatocom", True))
        Me.txtContatoComercial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContatoComercial.EditValue = ""
        Me.txtContatoComercial.EnterMoveNextControl = True
        Me.txtContatoComercial.Location = New System.Drawing.Point(2, 22)
        Me.txtContatoComercial.Name = "txtContatoComercial"
        Me.txtContatoComercial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContatoComercial.Properties.Appearance.Options.UseFont = True
        Me.txtContatoComercial.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContatoComercial.Properties.MaxLength = 30
        Me.txtContatoComercial.Size = New System.Drawing.Size(346, 22)
        Me.txtContatoComercial.TabIndex = 4
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl25)
        Me.PanelControl7.Controls.Add(Me.GroupControl40)
        Me.PanelControl7.Controls.Add(Me.fraFoneCom)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(90, 444)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(994, 48)
        Me.PanelControl7.TabIndex = 6
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.NavBarControl1)
        Me.PanelControl9.Controls.Add(Me.fraCamposObrigatorios)
        Me.PanelControl9.Controls.Add(Me.SimpleButton15)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(90, 670)
        Me.PanelControl9.TabIndex = 10
        '
        'fraCamposObrigatorios
        '
        Me.fraCamposObrigatorios.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.fraCamposObrigatorios.Appearance.Options.UseBackColor = True
        Me.fraCamposObrigatorios.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraCamposObrigatorios.Controls.Add(Me.LabelControl1)
        Me.fraCamposObrigatorios.Controls.Add(Me.PanelControl15)
        Me.fraCamposObrigatorios.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraCamposObrigatorios.Location = New System.Drawing.Point(2, 531)
        Me.fraCamposObrigatorios.Name = "fraCamposObrigatorios"
        Me.fraCamposObrigatorios.Size = New System.Drawing.Size(86, 75)
        Me.fraCamposObrigatorios.TabIndex = 32
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LabelControl1.Location = New System.Drawing.Point(0, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 35)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "Campos Obrigatórios"
        '
        'PanelControl15
        '
        Me.PanelControl15.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelControl15.Appearance.Options.UseBackColor = True
        Me.PanelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl15.Location = New System.Drawing.Point(27, 8)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(30, 30)
        Me.PanelControl15.TabIndex = 33
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Appearance.Options.UseTextOptions = True
        Me.SimpleButton15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SimpleButton15.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton15.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton15.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton15.Location = New System.Drawing.Point(2, 606)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(86, 62)
        Me.SimpleButton15.TabIndex = 31
        Me.SimpleButton15.Text = "Salvar sem Validação"
        Me.SimpleButton15.ToolTip = "Incluir"
        '
        'frmFichaClienteCrediario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 670)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.PanelControl7)
        Me.Controls.Add(Me.fraCampos3)
        Me.Controls.Add(Me.PanelControl11)
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.fraJuridica)
        Me.Controls.Add(Me.fraFisica)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PanelControl9)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmFichaClienteCrediario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ficha Cadastral Completa"
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraJuridica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraJuridica.ResumeLayout(False)
        CType(Me.fraCNPJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCNPJ.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AestadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesnacionalidadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesescolaridadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
