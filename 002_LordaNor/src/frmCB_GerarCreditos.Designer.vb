<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCB_GerarCreditos
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCB_GerarCreditos))
        Dim FormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.fraMesAnoPeriodo = New DevExpress.XtraEditors.GroupControl()
        Me.cmdHoje = New DevExpress.XtraEditors.SimpleButton()
        Me.fraPeriodo = New DevExpress.XtraEditors.PanelControl()
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GerarcreditoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCashBack = New LordaNor.dsCashBack()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfonecelular = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorcashback = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colretorno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CbretornosmsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colmensagem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navEnviarSMS = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteMaximo = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimite = New DevExpress.XtraEditors.LabelControl()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CbwaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMesAnoPeriodo.SuspendLayout()
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GerarcreditoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbretornosmsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CbwaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraMesAnoPeriodo
        '
        Me.fraMesAnoPeriodo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMesAnoPeriodo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseFont = True
        Me.fraMesAnoPeriodo.AppearanceCaption.Options.UseForeColor = True
        Me.fraMesAnoPeriodo.Controls.Add(Me.cmdHoje)
        Me.fraMesAnoPeriodo.Controls.Add(Me.fraPeriodo)
        Me.fraMesAnoPeriodo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraMesAnoPeriodo.Location = New System.Drawing.Point(2, 2)
        Me.fraMesAnoPeriodo.Name = "fraMesAnoPeriodo"
        Me.fraMesAnoPeriodo.Size = New System.Drawing.Size(245, 73)
        Me.fraMesAnoPeriodo.TabIndex = 18
        Me.fraMesAnoPeriodo.Text = "Período das Vendas"
        '
        'cmdHoje
        '
        Me.cmdHoje.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHoje.Appearance.Options.UseFont = True
        Me.cmdHoje.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdHoje.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdHoje.ImageOptions.SvgImage = CType(resources.GetObject("cmdHoje.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdHoje.Location = New System.Drawing.Point(208, 22)
        Me.cmdHoje.Name = "cmdHoje"
        Me.cmdHoje.Size = New System.Drawing.Size(35, 49)
        Me.cmdHoje.TabIndex = 19
        '
        'fraPeriodo
        '
        Me.fraPeriodo.Controls.Add(Me.dtInicio)
        Me.fraPeriodo.Controls.Add(Me.LabelControl1)
        Me.fraPeriodo.Controls.Add(Me.dtFinal)
        Me.fraPeriodo.Controls.Add(Me.LabelControl2)
        Me.fraPeriodo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPeriodo.Location = New System.Drawing.Point(2, 22)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(206, 49)
        Me.fraPeriodo.TabIndex = 18
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.Location = New System.Drawing.Point(5, 17)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtInicio.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtInicio.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "DE:"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.Location = New System.Drawing.Point(105, 17)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtFinal.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtFinal.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(105, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "ATÉ:"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.GerarcreditoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(374, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(610, 661)
        Me.GridControl1.TabIndex = 19
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GerarcreditoBindingSource
        '
        Me.GerarcreditoBindingSource.DataMember = "gerar_credito"
        Me.GerarcreditoBindingSource.DataSource = Me.DsCashBack
        '
        'DsCashBack
        '
        Me.DsCashBack.DataSetName = "dsCashBack"
        Me.DsCashBack.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colnome, Me.colfonecelular, Me.colvalorcashback, Me.colretorno, Me.colmensagem, Me.GridColumn2})
        FormatConditionRuleValue6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.Red
        FormatConditionRuleValue6.Appearance.Options.UseFont = True
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue6.Value1 = "N"
        FormatRule6.Name = "Format0"
        FormatRule6.Rule = FormatConditionRuleValue6
        Me.GridView1.FormatRules.Add(FormatRule6)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Marcar"
        Me.GridColumn1.FieldName = "ok"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 50
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceCell.Options.UseTextOptions = True
        Me.colnome.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.AppearanceHeader.Options.UseTextOptions = True
        Me.colnome.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnome.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnome.Caption = "Cliente"
        Me.colnome.FieldName = "nome"
        Me.colnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nome", "{0}")})
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 1
        Me.colnome.Width = 289
        '
        'colfonecelular
        '
        Me.colfonecelular.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecelular.AppearanceCell.Options.UseFont = True
        Me.colfonecelular.AppearanceCell.Options.UseTextOptions = True
        Me.colfonecelular.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecelular.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecelular.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colfonecelular.AppearanceHeader.Options.UseFont = True
        Me.colfonecelular.AppearanceHeader.Options.UseTextOptions = True
        Me.colfonecelular.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfonecelular.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfonecelular.Caption = "Celular"
        Me.colfonecelular.FieldName = "fonecelular"
        Me.colfonecelular.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colfonecelular.Name = "colfonecelular"
        Me.colfonecelular.OptionsColumn.AllowEdit = False
        Me.colfonecelular.OptionsColumn.AllowFocus = False
        Me.colfonecelular.Visible = True
        Me.colfonecelular.VisibleIndex = 2
        Me.colfonecelular.Width = 108
        '
        'colvalorcashback
        '
        Me.colvalorcashback.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcashback.AppearanceCell.Options.UseFont = True
        Me.colvalorcashback.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorcashback.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcashback.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcashback.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorcashback.AppearanceHeader.Options.UseFont = True
        Me.colvalorcashback.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorcashback.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorcashback.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorcashback.Caption = "Valor do Cashback"
        Me.colvalorcashback.DisplayFormat.FormatString = "n2"
        Me.colvalorcashback.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorcashback.FieldName = "valorcashback"
        Me.colvalorcashback.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colvalorcashback.Name = "colvalorcashback"
        Me.colvalorcashback.OptionsColumn.AllowEdit = False
        Me.colvalorcashback.OptionsColumn.AllowFocus = False
        Me.colvalorcashback.Visible = True
        Me.colvalorcashback.VisibleIndex = 3
        Me.colvalorcashback.Width = 70
        '
        'colretorno
        '
        Me.colretorno.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colretorno.AppearanceCell.Options.UseFont = True
        Me.colretorno.AppearanceCell.Options.UseTextOptions = True
        Me.colretorno.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretorno.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colretorno.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colretorno.AppearanceHeader.Options.UseFont = True
        Me.colretorno.AppearanceHeader.Options.UseTextOptions = True
        Me.colretorno.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretorno.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colretorno.Caption = "Retorno Envio"
        Me.colretorno.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colretorno.FieldName = "retorno"
        Me.colretorno.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colretorno.Name = "colretorno"
        Me.colretorno.OptionsColumn.AllowEdit = False
        Me.colretorno.OptionsColumn.AllowFocus = False
        Me.colretorno.Visible = True
        Me.colretorno.VisibleIndex = 4
        Me.colretorno.Width = 66
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("msgretorno", "Retorno Envio", 65, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.CbretornosmsBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "msgretorno"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codretorno"
        '
        'CbretornosmsBindingSource
        '
        Me.CbretornosmsBindingSource.DataMember = "cb_retornosms"
        Me.CbretornosmsBindingSource.DataSource = Me.DsCashBack
        '
        'colmensagem
        '
        Me.colmensagem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmensagem.AppearanceCell.Options.UseFont = True
        Me.colmensagem.AppearanceCell.Options.UseTextOptions = True
        Me.colmensagem.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmensagem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmensagem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmensagem.AppearanceHeader.Options.UseFont = True
        Me.colmensagem.AppearanceHeader.Options.UseTextOptions = True
        Me.colmensagem.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmensagem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmensagem.Caption = "Mensagem Retorno"
        Me.colmensagem.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colmensagem.FieldName = "mensagem"
        Me.colmensagem.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmensagem.Name = "colmensagem"
        Me.colmensagem.OptionsColumn.AllowEdit = False
        Me.colmensagem.OptionsColumn.AllowFocus = False
        Me.colmensagem.Visible = True
        Me.colmensagem.VisibleIndex = 5
        Me.colmensagem.Width = 275
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("mensagem", "Detalhe do Envio", 61, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.CbretornosmsBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "mensagem"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ValueMember = "codretorno"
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
        Me.GridColumn2.Caption = "Detalhe Erro"
        Me.GridColumn2.FieldName = "errodetalhe"
        Me.GridColumn2.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navEnviarSMS, Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 530)
        Me.NavBarControl1.TabIndex = 20
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Appearance.Options.UseTextOptions = True
        Me.NavBarGroup1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarGroup1.Caption = "Opções"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navEnviarSMS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'navEnviarSMS
        '
        Me.navEnviarSMS.Appearance.Options.UseTextOptions = True
        Me.navEnviarSMS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navEnviarSMS.Caption = "Enviar SMS"
        Me.navEnviarSMS.ImageOptions.SvgImage = CType(resources.GetObject("navEnviarSMS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navEnviarSMS.Name = "navEnviarSMS"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Appearance.Options.UseTextOptions = True
        Me.NavBarItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarItem1.Caption = "Marcar Todos"
        Me.NavBarItem1.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Appearance.Options.UseTextOptions = True
        Me.NavBarItem2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarItem2.Caption = "Marcar +100"
        Me.NavBarItem2.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Appearance.Options.UseTextOptions = True
        Me.NavBarItem3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.NavBarItem3.Caption = "Desmarcar Todos"
        Me.NavBarItem3.ImageOptions.SvgImage = CType(resources.GetObject("NavBarItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(183, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 19
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.cmbLoja)
        Me.GroupControl5.Controls.Add(Me.optLoja)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 75)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(245, 89)
        Me.GroupControl5.TabIndex = 20
        Me.GroupControl5.Text = "Loja"
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(7, 60)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(233, 24)
        Me.cmbLoja.TabIndex = 6
        '
        'LojaBindingSource
        '
        Me.LojaBindingSource.DataMember = "loja"
        Me.LojaBindingSource.DataSource = Me.DsCadastros
        '
        'DsCadastros
        '
        Me.DsCadastros.DataSetName = "dsCadastros"
        Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLoja.Properties.Appearance.Options.UseFont = True
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(241, 32)
        Me.optLoja.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.NavBarControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(125, 661)
        Me.PanelControl2.TabIndex = 22
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(2, 532)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(121, 127)
        Me.GroupControl1.TabIndex = 21
        Me.GroupControl1.Text = "Créditos"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblLimiteMaximo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 72)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(117, 50)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Extra"
        '
        'lblLimiteMaximo
        '
        Me.lblLimiteMaximo.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteMaximo.Appearance.Options.UseFont = True
        Me.lblLimiteMaximo.Appearance.Options.UseTextOptions = True
        Me.lblLimiteMaximo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteMaximo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteMaximo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimiteMaximo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteMaximo.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteMaximo.Name = "lblLimiteMaximo"
        Me.lblLimiteMaximo.Size = New System.Drawing.Size(113, 26)
        Me.lblLimiteMaximo.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblLimite)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(117, 50)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Contrato"
        '
        'lblLimite
        '
        Me.lblLimite.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimite.Appearance.Options.UseFont = True
        Me.lblLimite.Appearance.Options.UseTextOptions = True
        Me.lblLimite.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimite.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimite.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimite.Location = New System.Drawing.Point(2, 22)
        Me.lblLimite.Name = "lblLimite"
        Me.lblLimite.Size = New System.Drawing.Size(113, 26)
        Me.lblLimite.TabIndex = 0
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.Button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.Button.Options.UseFont = True
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Location = New System.Drawing.Point(125, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.NavigationPaneMaxVisibleGroups = 0
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 249
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(249, 661)
        Me.NavBarControl2.TabIndex = 37
        Me.NavBarControl2.Text = "Filtros"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarGroup2.Appearance.Options.UseFont = True
        Me.NavBarGroup2.Caption = "Filtros"
        Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.GroupClientHeight = 583
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl3)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(249, 628)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.fraMesAnoPeriodo)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(249, 628)
        Me.PanelControl3.TabIndex = 0
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.SimpleButton5)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 164)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(245, 64)
        Me.PanelControl4.TabIndex = 31
        '
        'CbwaBindingSource
        '
        Me.CbwaBindingSource.DataMember = "cb_wa"
        Me.CbwaBindingSource.DataSource = Me.DsCashBack
        '
        'frmCB_GerarCreditos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmCB_GerarCreditos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gerar Crédito Cashback"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.fraMesAnoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMesAnoPeriodo.ResumeLayout(False)
        CType(Me.fraPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        Me.fraPeriodo.PerformLayout()
        CType(Me.dtInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GerarcreditoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCashBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbretornosmsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.CbwaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraMesAnoPeriodo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdHoje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraPeriodo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navEnviarSMS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GerarcreditoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCashBack As LordaNor.dsCashBack
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfonecelular As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorcashback As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colretorno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmensagem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CbretornosmsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimiteMaximo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimite As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CbwaBindingSource As System.Windows.Forms.BindingSource
End Class
