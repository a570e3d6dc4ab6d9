<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredPreAnaliseBoaVista
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredPreAnaliseBoaVista))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraCPF = New DevExpress.XtraEditors.GroupControl()
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNome = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.dtNascimento = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAnalise = New DevExpress.XtraEditors.SimpleButton()
        Me.fraPlanos = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.CredplanossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.CredplanoscBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltementrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteTotalC = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteTotalS = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCPF.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.dtNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtNascimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraPlanos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPlanos.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredplanossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredplanoscBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn7.Caption = "Liberado"
        Me.GridColumn7.FieldName = "liberado"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn7.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn7.OptionsFilter.AllowFilter = False
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Descrição"
        Me.GridColumn3.FieldName = "descricao"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn3.OptionsFilter.AllowFilter = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 161
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Liberado"
        Me.GridColumn5.FieldName = "liberado"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Descrição"
        Me.GridColumn2.FieldName = "descricao"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 107
        '
        'fraCPF
        '
        Me.fraCPF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCPF.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraCPF.AppearanceCaption.Options.UseFont = True
        Me.fraCPF.AppearanceCaption.Options.UseForeColor = True
        Me.fraCPF.Controls.Add(Me.txtCPF)
        Me.fraCPF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraCPF.Location = New System.Drawing.Point(2, 2)
        Me.fraCPF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraCPF.Name = "fraCPF"
        Me.fraCPF.Size = New System.Drawing.Size(185, 57)
        Me.fraCPF.TabIndex = 7
        Me.fraCPF.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCPF.EditValue = ""
        Me.txtCPF.Enabled = False
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(2, 22)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCPF.Properties.Appearance.Options.UseFont = True
        Me.txtCPF.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(181, 28)
        Me.txtCPF.TabIndex = 2
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.txtNome)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(543, 57)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Nome do Cliente"
        '
        'txtNome
        '
        Me.txtNome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNome.EditValue = ""
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(2, 22)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.Properties.Appearance.Options.UseFont = True
        Me.txtNome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Properties.MaxLength = 60
        Me.txtNome.Size = New System.Drawing.Size(539, 28)
        Me.txtNome.TabIndex = 1
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.Controls.Add(Me.dtNascimento)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl18.Location = New System.Drawing.Point(545, 2)
        Me.GroupControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(168, 57)
        Me.GroupControl18.TabIndex = 1
        Me.GroupControl18.Text = "Nascimento"
        '
        'dtNascimento
        '
        Me.dtNascimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtNascimento.EditValue = Nothing
        Me.dtNascimento.EnterMoveNextControl = True
        Me.dtNascimento.Location = New System.Drawing.Point(2, 22)
        Me.dtNascimento.Name = "dtNascimento"
        Me.dtNascimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtNascimento.Properties.Appearance.Options.UseFont = True
        Me.dtNascimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtNascimento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtNascimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtNascimento.Size = New System.Drawing.Size(164, 28)
        Me.dtNascimento.TabIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdAnalise)
        Me.PanelControl1.Controls.Add(Me.fraCPF)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(715, 61)
        Me.PanelControl1.TabIndex = 1
        '
        'cmdAnalise
        '
        Me.cmdAnalise.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalise.Appearance.Options.UseFont = True
        Me.cmdAnalise.Appearance.Options.UseTextOptions = True
        Me.cmdAnalise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAnalise.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdAnalise.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAnalise.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnalise.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnalise.Location = New System.Drawing.Point(545, 2)
        Me.cmdAnalise.Name = "cmdAnalise"
        Me.cmdAnalise.Size = New System.Drawing.Size(168, 57)
        Me.cmdAnalise.TabIndex = 1
        Me.cmdAnalise.Text = "Consultar Boa Vista/ACSP"
        '
        'fraPlanos
        '
        Me.fraPlanos.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPlanos.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPlanos.AppearanceCaption.Options.UseFont = True
        Me.fraPlanos.AppearanceCaption.Options.UseForeColor = True
        Me.fraPlanos.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraPlanos.Controls.Add(Me.GroupControl15)
        Me.fraPlanos.Controls.Add(Me.GroupControl14)
        Me.fraPlanos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPlanos.Location = New System.Drawing.Point(0, 122)
        Me.fraPlanos.Name = "fraPlanos"
        Me.fraPlanos.Size = New System.Drawing.Size(715, 489)
        Me.fraPlanos.TabIndex = 2
        Me.fraPlanos.Text = "Planos Disponíveis"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.GridControl4)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(358, 33)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(353, 454)
        Me.GroupControl15.TabIndex = 2
        Me.GroupControl15.Text = "Sem Entrada"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.CredplanossBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 22)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(349, 430)
        Me.GridControl4.TabIndex = 8
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'CredplanossBindingSource
        '
        Me.CredplanossBindingSource.DataMember = "cred_planoss"
        Me.CredplanossBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 50
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7})
        GridFormatRule1.Column = Me.GridColumn7
        GridFormatRule1.ColumnApplyTo = Me.GridColumn3
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView4.FormatRules.Add(GridFormatRule1)
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 25
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "Qtd. Parcelas"
        Me.GridColumn4.DisplayFormat.FormatString = "n0"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "qtdparcelas"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn4.OptionsFilter.AllowFilter = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 95
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceCell.Options.UseFont = True
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn6.Caption = "Parcelas"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "vlparcelas"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn6.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn6.OptionsFilter.AllowFilter = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 137
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.GridControl3)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 33)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(356, 454)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Com Entrada"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CredplanoscBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 22)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(352, 430)
        Me.GridControl3.TabIndex = 7
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'CredplanoscBindingSource
        '
        Me.CredplanoscBindingSource.DataMember = "cred_planosc"
        Me.CredplanoscBindingSource.DataSource = Me.DsCrediario
        '
        'GridView3
        '
        Me.GridView3.ColumnPanelRowHeight = 50
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.coltementrada, Me.colqtdparcelas, Me.colcodstatus, Me.GridColumn5})
        GridFormatRule2.Column = Me.GridColumn5
        GridFormatRule2.ColumnApplyTo = Me.GridColumn2
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = False
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView3.FormatRules.Add(GridFormatRule2)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 25
        '
        'coltementrada
        '
        Me.coltementrada.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltementrada.AppearanceCell.Options.UseFont = True
        Me.coltementrada.AppearanceCell.Options.UseTextOptions = True
        Me.coltementrada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltementrada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltementrada.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltementrada.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltementrada.AppearanceHeader.Options.UseFont = True
        Me.coltementrada.AppearanceHeader.Options.UseTextOptions = True
        Me.coltementrada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltementrada.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltementrada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltementrada.Caption = "Entrada"
        Me.coltementrada.DisplayFormat.FormatString = "n2"
        Me.coltementrada.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coltementrada.FieldName = "vlentrada"
        Me.coltementrada.Name = "coltementrada"
        Me.coltementrada.OptionsColumn.AllowEdit = False
        Me.coltementrada.OptionsColumn.AllowFocus = False
        Me.coltementrada.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltementrada.OptionsFilter.AllowAutoFilter = False
        Me.coltementrada.OptionsFilter.AllowFilter = False
        Me.coltementrada.Visible = True
        Me.coltementrada.VisibleIndex = 1
        Me.coltementrada.Width = 86
        '
        'colqtdparcelas
        '
        Me.colqtdparcelas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceCell.Options.UseFont = True
        Me.colqtdparcelas.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdparcelas.AppearanceHeader.Options.UseFont = True
        Me.colqtdparcelas.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdparcelas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtdparcelas.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdparcelas.Caption = "Qtd. Parcelas"
        Me.colqtdparcelas.DisplayFormat.FormatString = "n0"
        Me.colqtdparcelas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.OptionsColumn.AllowFocus = False
        Me.colqtdparcelas.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdparcelas.OptionsFilter.AllowAutoFilter = False
        Me.colqtdparcelas.OptionsFilter.AllowFilter = False
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 2
        Me.colqtdparcelas.Width = 65
        '
        'colcodstatus
        '
        Me.colcodstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceCell.Options.UseFont = True
        Me.colcodstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colcodstatus.AppearanceHeader.Options.UseFont = True
        Me.colcodstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodstatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodstatus.Caption = "Parcelas"
        Me.colcodstatus.DisplayFormat.FormatString = "n2"
        Me.colcodstatus.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcodstatus.FieldName = "vlparcelas"
        Me.colcodstatus.Name = "colcodstatus"
        Me.colcodstatus.OptionsColumn.AllowEdit = False
        Me.colcodstatus.OptionsColumn.AllowFocus = False
        Me.colcodstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodstatus.OptionsFilter.AllowAutoFilter = False
        Me.colcodstatus.OptionsFilter.AllowFilter = False
        Me.colcodstatus.Visible = True
        Me.colcodstatus.VisibleIndex = 3
        Me.colcodstatus.Width = 78
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.lblLimiteTotalC)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(185, 57)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Limite com Entrada"
        '
        'lblLimiteTotalC
        '
        Me.lblLimiteTotalC.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteTotalC.Appearance.Options.UseFont = True
        Me.lblLimiteTotalC.Appearance.Options.UseTextOptions = True
        Me.lblLimiteTotalC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteTotalC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteTotalC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimiteTotalC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteTotalC.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteTotalC.Name = "lblLimiteTotalC"
        Me.lblLimiteTotalC.Size = New System.Drawing.Size(181, 33)
        Me.lblLimiteTotalC.TabIndex = 0
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.lblLimiteTotalS)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(187, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(171, 57)
        Me.GroupControl10.TabIndex = 6
        Me.GroupControl10.Text = "Limite sem Entrada"
        '
        'lblLimiteTotalS
        '
        Me.lblLimiteTotalS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteTotalS.Appearance.Options.UseFont = True
        Me.lblLimiteTotalS.Appearance.Options.UseTextOptions = True
        Me.lblLimiteTotalS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteTotalS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteTotalS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimiteTotalS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteTotalS.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteTotalS.Name = "lblLimiteTotalS"
        Me.lblLimiteTotalS.Size = New System.Drawing.Size(167, 33)
        Me.lblLimiteTotalS.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 122)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(715, 61)
        Me.PanelControl2.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl18)
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 61)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(715, 61)
        Me.PanelControl3.TabIndex = 0
        '
        'frmCredPreAnaliseBoaVista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 611)
        Me.Controls.Add(Me.fraPlanos)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredPreAnaliseBoaVista"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pré Análise Novo Cliente"
        CType(Me.fraCPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCPF.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.dtNascimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraPlanos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPlanos.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredplanossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredplanoscBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraCPF As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtNascimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraPlanos As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltementrada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdAnalise As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CredplanossBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCrediario As LordaNor.dsCrediario
    Friend WithEvents CredplanoscBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimiteTotalC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimiteTotalS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
End Class
