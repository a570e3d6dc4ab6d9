Partial Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFichaClienteCrediario))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridColumn1.Caption = "Tipo"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn1.FieldName = "codtiporenda"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 96
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Renda", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.ClientestiporendaBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'ClientestiporendaBindingSource
        '
        Me.ClientestiporendaBindingSource.DataMember = "clientes_tiporenda"
        Me.ClientestiporendaBindingSource.DataSource = Me.DsCrediario
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Comprovante"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn5.FieldName = "codcomprovante"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 128
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Comprovante", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ClientestipocomprovarendaBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ClientestipocomprovarendaBindingSource
        '
        Me.ClientestipocomprovarendaBindingSource.DataMember = "clientes_tipocomprovarenda"
        Me.ClientestipocomprovarendaBindingSource.DataSource = Me.DsCrediario
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Trabalho"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.GridColumn18.FieldName = "codtipotrabalho"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn18.OptionsFilter.AllowFilter = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        Me.GridColumn18.Width = 152
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Trabalho", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.ClientestipotrabalhoBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'ClientestipotrabalhoBindingSource
        '
        Me.ClientestipotrabalhoBindingSource.DataMember = "clientes_tipotrabalho"
        Me.ClientestipotrabalhoBindingSource.DataSource = Me.DsCrediario
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Valor"
        Me.GridColumn19.DisplayFormat.FormatString = "n2"
        Me.GridColumn19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn19.FieldName = "valor"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn19.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn19.OptionsFilter.AllowFilter = False
        Me.GridColumn19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valor", "{0:n2}")})
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        Me.GridColumn19.Width = 85
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Cargo/Ocupação"
        Me.GridColumn20.FieldName = "obs"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowFocus = False
        Me.GridColumn20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn20.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn20.OptionsFilter.AllowFilter = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 483
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Chave"
        Me.GridColumn7.FieldName = "chave"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton11)
        Me.PanelControl3.Controls.Add(Me.SimpleButton12)
        Me.PanelControl3.Controls.Add(Me.SimpleButton13)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 105)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(967, 42)
        Me.PanelControl3.TabIndex = 13
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton11.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton11.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton11.Location = New System.Drawing.Point(78, 2)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(38, 38)
        Me.SimpleButton11.TabIndex = 2
        Me.SimpleButton11.ToolTip = "Excluir"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton12.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton12.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton12.Location = New System.Drawing.Point(40, 2)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(38, 38)
        Me.SimpleButton12.TabIndex = 1
        Me.SimpleButton12.ToolTip = "Alterar"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton13.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton13.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton13.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(38, 38)
        Me.SimpleButton13.TabIndex = 0
        Me.SimpleButton13.ToolTip = "Incluir"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl29)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl28)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(967, 147)
        Me.XtraTabPage3.Text = "Observações"
        '
        'GroupControl29
        '
        Me.GroupControl29.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl29.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl29.AppearanceCaption.Options.UseFont = True
        Me.GroupControl29.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl29.Controls.Add(Me.txtObsCrediario)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl29.Location = New System.Drawing.Point(0, 67)
        Me.GroupControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(967, 80)
        Me.GroupControl29.TabIndex = 1
        Me.GroupControl29.Text = "Crediário"
        '
        'txtObsCrediario
        '
        Me.txtObsCrediario.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "obscrediario", True))
        Me.txtObsCrediario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObsCrediario.Location = New System.Drawing.Point(2, 22)
        Me.txtObsCrediario.Name = "txtObsCrediario"
        Me.txtObsCrediario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObsCrediario.Properties.Appearance.Options.UseFont = True
        Me.txtObsCrediario.Size = New System.Drawing.Size(963, 56)
        Me.txtObsCrediario.TabIndex = 1
        '
        'GroupControl28
        '
        Me.GroupControl28.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl28.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl28.AppearanceCaption.Options.UseFont = True
        Me.GroupControl28.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl28.Controls.Add(Me.txtObs)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl28.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(967, 67)
        Me.GroupControl28.TabIndex = 0
        Me.GroupControl28.Text = "Cadastro do Cliente"
        '
        'txtObs
        '
        Me.txtObs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "obs", True))
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(2, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Properties.Appearance.Options.UseFont = True
        Me.txtObs.Properties.MaxLength = 200
        Me.txtObs.Size = New System.Drawing.Size(963, 43)
        Me.txtObs.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl23)
        Me.PanelControl1.Controls.Add(Me.GroupControl22)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.fraCPFConjuge)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 98)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(990, 48)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.SpinEdit1)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(684, 2)
        Me.GroupControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(97, 44)
        Me.GroupControl23.TabIndex = 3
        Me.GroupControl23.Text = "Qtd. Filhos"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "qtdfilhos", True))
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.EnterMoveNextControl = True
        Me.SpinEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n0"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(93, 22)
        Me.SpinEdit1.TabIndex = 0
        '
        'GroupControl22
        '
        Me.GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl22.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl22.AppearanceCaption.Options.UseFont = True
        Me.GroupControl22.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl22.Controls.Add(Me.DateEdit3)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(498, 2)
        Me.GroupControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(186, 44)
        Me.GroupControl22.TabIndex = 2
        Me.GroupControl22.Text = "Nascimento Cônjuge"
        '
        'DateEdit3
        '
        Me.DateEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "nascconjuge", True))
        Me.DateEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateEdit3.EditValue = Nothing
        Me.DateEdit3.EnterMoveNextControl = True
        Me.DateEdit3.Location = New System.Drawing.Point(2, 22)
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit3.Properties.Appearance.Options.UseFont = True
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit3.Size = New System.Drawing.Size(182, 22)
        Me.DateEdit3.TabIndex = 6
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.TextEdit6)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(148, 2)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(350, 44)
        Me.GroupControl9.TabIndex = 1
        Me.GroupControl9.Text = "Nome Cônjuge"
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "nomeconjuge", True))
        Me.TextEdit6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit6.Properties.MaxLength = 60
        Me.TextEdit6.Size = New System.Drawing.Size(346, 22)
        Me.TextEdit6.TabIndex = 9
        '
        'fraCPFConjuge
        '
        Me.fraCPFConjuge.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPFConjuge.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPFConjuge.AppearanceCaption.Options.UseFont = True
        Me.fraCPFConjuge.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPFConjuge.Controls.Add(Me.txtCPFConjuge)
        Me.fraCPFConjuge.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPFConjuge.Location = New System.Drawing.Point(2, 2)
        Me.fraCPFConjuge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPFConjuge.Name = "fraCPFConjuge"
        Me.fraCPFConjuge.Size = New System.Drawing.Size(146, 44)
        Me.fraCPFConjuge.TabIndex = 0
        Me.fraCPFConjuge.Text = "CPF Cônjuge"
        '
        'txtCPFConjuge
        '
        Me.txtCPFConjuge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "cpfconjuge", True))
        Me.txtCPFConjuge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPFConjuge.EditValue = ""
        Me.txtCPFConjuge.EnterMoveNextControl = True
        Me.txtCPFConjuge.Location = New System.Drawing.Point(2, 22)
        Me.txtCPFConjuge.Name = "txtCPFConjuge"
        Me.txtCPFConjuge.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPFConjuge.Properties.Appearance.Options.UseFont = True
        Me.txtCPFConjuge.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPFConjuge.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPFConjuge.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPFConjuge.Properties.MaxLength = 14
        Me.txtCPFConjuge.Size = New System.Drawing.Size(142, 22)
        Me.txtCPFConjuge.TabIndex = 3
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.TextEdit10)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(781, 2)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(209, 44)
        Me.GroupControl6.TabIndex = 4
        Me.GroupControl6.Text = "Nome do Pai"
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "nomepai", True))
        Me.TextEdit10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit10.EditValue = ""
        Me.TextEdit10.EnterMoveNextControl = True
        Me.TextEdit10.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit10.Properties.MaxLength = 60
        Me.TextEdit10.Size = New System.Drawing.Size(205, 22)
        Me.TextEdit10.TabIndex = 10
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.TextEdit7)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(498, 2)
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(283, 44)
        Me.GroupControl8.TabIndex = 3
        Me.GroupControl8.Text = "Nome da Mãe"
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "nomemae", True))
        Me.TextEdit7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.EnterMoveNextControl = True
        Me.TextEdit7.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit7.Properties.MaxLength = 60
        Me.TextEdit7.Size = New System.Drawing.Size(279, 22)
        Me.TextEdit7.TabIndex = 10
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Controls.Add(Me.GroupControl17)
        Me.PanelControl2.Controls.Add(Me.GroupControl20)
        Me.PanelControl2.Controls.Add(Me.GroupControl21)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 146)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(990, 48)
        Me.PanelControl2.TabIndex = 3
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.CalcEdit1)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(396, 2)
        Me.GroupControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(102, 44)
        Me.GroupControl17.TabIndex = 2
        Me.GroupControl17.Text = "Valor do Aluguel"
        '
        'CalcEdit1
        '
        Me.CalcEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "valoraluguel", True))
        Me.CalcEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(2, 22)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.EditFormat.FormatString = "n2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Properties.MaxLength = 8
        Me.CalcEdit1.Size = New System.Drawing.Size(98, 22)
        Me.CalcEdit1.TabIndex = 0
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.Controls.Add(Me.TextEdit14)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(271, 2)
        Me.GroupControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(125, 44)
        Me.GroupControl20.TabIndex = 1
        Me.GroupControl20.Text = "Tempo de Residência"
        '
        'TextEdit14
        '
        Me.TextEdit14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "temporesidencia", True))
        Me.TextEdit14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit14.EditValue = ""
        Me.TextEdit14.EnterMoveNextControl = True
        Me.TextEdit14.Location = New System.Drawing.Point(2, 22)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit14.Properties.MaxLength = 15
        Me.TextEdit14.Size = New System.Drawing.Size(121, 22)
        Me.TextEdit14.TabIndex = 10
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.LookUpEdit3)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(269, 44)
        Me.GroupControl21.TabIndex = 0
        Me.GroupControl21.Text = "Tipo de Residência"
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "cod_tiporesidencia", True))
        Me.LookUpEdit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit3.EnterMoveNextControl = True
        Me.LookUpEdit3.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Residência", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit3.Properties.DataSource = Me.ClientestiporesidenciaBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descricao"
        Me.LookUpEdit3.Properties.DropDownRows = 10
        Me.LookUpEdit3.Properties.NullText = ""
        Me.LookUpEdit3.Properties.ValueMember = "codigo"
        Me.LookUpEdit3.Size = New System.Drawing.Size(265, 22)
        Me.LookUpEdit3.TabIndex = 3
        '
        'ClientestiporesidenciaBindingSource
        '
        Me.ClientestiporesidenciaBindingSource.DataMember = "clientes_tiporesidencia"
        Me.ClientestiporesidenciaBindingSource.DataSource = Me.DsCrediario
        '
        'fraFisica
        '
        Me.fraFisica.Controls.Add(Me.PanelControl2)
        Me.fraFisica.Controls.Add(Me.PanelControl1)
        Me.fraFisica.Controls.Add(Me.PanelControl5)
        Me.fraFisica.Controls.Add(Me.PanelControl4)
        Me.fraFisica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFisica.Location = New System.Drawing.Point(90, 55)
        Me.fraFisica.Name = "fraFisica"
        Me.fraFisica.Size = New System.Drawing.Size(994, 195)
        Me.fraFisica.TabIndex = 1
        '
        'fraCampos3
        '
        Me.fraCampos3.Controls.Add(Me.GroupControl34)
        Me.fraCampos3.Controls.Add(Me.GroupControl39)
        Me.fraCampos3.Controls.Add(Me.fraFoneRes)
        Me.fraCampos3.Controls.Add(Me.GroupControl41)
        Me.fraCampos3.Controls.Add(Me.cmdValidarCelular)
        Me.fraCampos3.Controls.Add(Me.fraCelular)
        Me.fraCampos3.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCampos3.Location = New System.Drawing.Point(90, 396)
        Me.fraCampos3.Name = "fraCampos3"
        Me.fraCampos3.Size = New System.Drawing.Size(994, 48)
        Me.fraCampos3.TabIndex = 5
        '
        'GroupControl34
        '
        Me.GroupControl34.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl34.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl34.AppearanceCaption.Options.UseFont = True
        Me.GroupControl34.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl34.Controls.Add(Me.txtContatoAmigo)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(686, 2)
        Me.GroupControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(306, 44)
        Me.GroupControl34.TabIndex = 5
        Me.GroupControl34.Text = "Contato Parente/Amigo"
        '
        'txtContatoAmigo
        '
        Me.txtContatoAmigo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "nomeamigo", True))
        Me.txtContatoAmigo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContatoAmigo.EditValue = ""
        Me.txtContatoAmigo.EnterMoveNextControl = True
        Me.txtContatoAmigo.Location = New System.Drawing.Point(2, 22)
        Me.txtContatoAmigo.Name = "txtContatoAmigo"
        Me.txtContatoAmigo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContatoAmigo.Properties.Appearance.Options.UseFont = True
        Me.txtContatoAmigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContatoAmigo.Properties.MaxLength = 30
        Me.txtContatoAmigo.Size = New System.Drawing.Size(302, 22)
        Me.txtContatoAmigo.TabIndex = 4
        '
        'GroupControl39
        '
        Me.GroupControl39.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl39.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl39.AppearanceCaption.Options.UseFont = True
        Me.GroupControl39.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl39.Controls.Add(Me.txtFoneAmigo)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(500, 2)
        Me.GroupControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(186, 44)
        Me.GroupControl39.TabIndex = 4
        Me.GroupControl39.Text = "Cel Parente/Amigo"
        '
        'txtFoneAmigo
        '
        Me.txtFoneAmigo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "foneamigo", True))
        Me.txtFoneAmigo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneAmigo.EditValue = ""
        Me.txtFoneAmigo.EnterMoveNextControl = True
        Me.txtFoneAmigo.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneAmigo.Name = "txtFoneAmigo"
        Me.txtFoneAmigo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneAmigo.Properties.Appearance.Options.UseFont = True
        Me.txtFoneAmigo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneAmigo.Properties.Mask.EditMask = "\([1-9]{2}\)\ [7-9][0-9]{4}\-[0-9]{4}"
        Me.txtFoneAmigo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneAmigo.Properties.MaxLength = 20
        Me.txtFoneAmigo.Size = New System.Drawing.Size(182, 22)
        Me.txtFoneAmigo.TabIndex = 2
        '
        'fraFoneRes
        '
        Me.fraFoneRes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFoneRes.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraFoneRes.AppearanceCaption.Options.UseFont = True
        Me.fraFoneRes.AppearanceCaption.Options.UseForeColor = True
        Me.fraFoneRes.Controls.Add(Me.txtFoneRes)
        Me.fraFoneRes.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraFoneRes.Location = New System.Drawing.Point(328, 2)
        Me.fraFoneRes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraFoneRes.Name = "fraFoneRes"
        Me.fraFoneRes.Size = New System.Drawing.Size(172, 44)
        Me.fraFoneRes.TabIndex = 3
        Me.fraFoneRes.Text = "Fone Residencial"
        '
        'txtFoneRes
        '
        Me.txtFoneRes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "foneres", True))
        Me.txtFoneRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFoneRes.EditValue = ""
        Me.txtFoneRes.EnterMoveNextControl = True
        Me.txtFoneRes.Location = New System.Drawing.Point(2, 22)
        Me.txtFoneRes.Name = "txtFoneRes"
        Me.txtFoneRes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFoneRes.Properties.Appearance.Options.UseFont = True
        Me.txtFoneRes.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFoneRes.Properties.Mask.EditMask = "\([1-9]{2}\)\ [1-9][0-9]{3}\-[0-9]{4}"
        Me.txtFoneRes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtFoneRes.Properties.MaxLength = 20
        Me.txtFoneRes.Size = New System.Drawing.Size(168, 22)
        Me.txtFoneRes.TabIndex = 2
        '
        'GroupControl41
        '
        Me.GroupControl41.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl41.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl41.AppearanceCaption.Options.UseFont = True
        Me.GroupControl41.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl41.Controls.Add(Me.dtValidadeCelular)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(150, 2)
        Me.GroupControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(178, 44)
        Me.GroupControl41.TabIndex = 2
        Me.GroupControl41.Text = "Data Validação Celular"
        '
        'dtValidadeCelular
        '
        Me.dtValidadeCelular.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "dtcelvalidacao", True))
        Me.dtValidadeCelular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtValidadeCelular.EditValue = ""
        Me.dtValidadeCelular.Enabled = False
        Me.dtValidadeCelular.EnterMoveNextControl = True
        Me.dtValidadeCelular.Location = New System.Drawing.Point(2, 22)
        Me.dtValidadeCelular.Name = "dtValidadeCelular"
        Me.dtValidadeCelular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtValidadeCelular.Properties.Appearance.Options.UseFont = True
        Me.dtValidadeCelular.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dtValidadeCelular.Properties.DisplayFormat.FormatString = "d"
        Me.dtValidadeCelular.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtValidadeCelular.Properties.EditFormat.FormatString = "d"
        Me.dtValidadeCelular.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtValidadeCelular.Properties.Mask.EditMask = "d"
        Me.dtValidadeCelular.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtValidadeCelular.Properties.MaxLength = 20
        Me.dtValidadeCelular.Size = New System.Drawing.Size(174, 22)
        Me.dtValidadeCelular.TabIndex = 2
        '
        'cmdValidarCelular
        '
        Me.cmdValidarCelular.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdValidarCelular.Appearance.Options.UseFont = True
        Me.cmdValidarCelular.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdValidarCelular.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdValidarCelular.ImageOptions.SvgImage = CType(resources.GetObject("cmdValidarCelular.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdValidarCelular.Location = New System.Drawing.Point(113, 2)
        Me.cmdValidarCelular.Name = "cmdValidarCelular"
        Me.cmdValidarCelular.Size = New System.Drawing.Size(37, 44)
        Me.cmdValidarCelular.TabIndex = 1
        Me.cmdValidarCelular.ToolTip = "Incluir"
        '
        'fraCelular
        '
        Me.fraCelular.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCelular.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCelular.AppearanceCaption.Options.UseFont = True
        Me.fraCelular.AppearanceCaption.Options.UseForeColor = True
        Me.fraCelular.Controls.Add(Me.txtFoneCel)
        Me.fraCelular.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCelular.Location = New System.Drawing.Point(2, 2)
        Me.fraCelular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
