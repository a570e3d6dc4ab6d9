<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDREComparativo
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDREComparativo))
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Me.colcodigocor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.EsqueletocomparaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDRE = New LordaNor.dsDRE()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colABR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFEV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EsqueletoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optFonte = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLoja = New DevExpress.XtraEditors.LookUpEdit()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optVisual = New DevExpress.XtraEditors.RadioGroup()
        Me.fraProvisoesMatriz = New DevExpress.XtraEditors.GroupControl()
        Me.optProvMatriz = New DevExpress.XtraEditors.RadioGroup()
        Me.fraAnterior = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtAnterior2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtAnterior1 = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtVence2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtVence1 = New DevExpress.XtraEditors.DateEdit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsqueletocomparaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDRE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EsqueletoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optFonte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.optVisual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraProvisoesMatriz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProvisoesMatriz.SuspendLayout()
        CType(Me.optProvMatriz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAnterior, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAnterior.SuspendLayout()
        CType(Me.dtAnterior2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAnterior2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAnterior1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAnterior1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colcodigocor
        '
        Me.colcodigocor.Caption = "layout"
        Me.colcodigocor.FieldName = "codigocor"
        Me.colcodigocor.Name = "colcodigocor"
        Me.colcodigocor.OptionsColumn.AllowEdit = False
        Me.colcodigocor.OptionsColumn.AllowFocus = False
        Me.colcodigocor.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodigocor.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodigocor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodigocor.OptionsFilter.AllowAutoFilter = False
        Me.colcodigocor.Width = 79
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
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.EsqueletocomparaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(208, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1003, 782)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'EsqueletocomparaBindingSource
        '
        Me.EsqueletocomparaBindingSource.DataMember = "esqueletocompara"
        Me.EsqueletocomparaBindingSource.DataSource = Me.DsDRE
        '
        'DsDRE
        '
        Me.DsDRE.DataSetName = "dsDRE"
        Me.DsDRE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 45
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodigocor, Me.coldescricao, Me.colMAR, Me.colABR, Me.colJAN, Me.colFEV, Me.GridColumn3, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colcodigocor
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.Gainsboro
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = 1
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colcodigocor
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = 2
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colcodigocor
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.Gainsboro
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = 4
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.FormatRules.Add(GridFormatRule3)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'coldescricao
        '
        Me.coldescricao.Caption = " "
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsColumn.AllowMove = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 250
        '
        'colMAR
        '
        Me.colMAR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAR.AppearanceHeader.Options.UseFont = True
        Me.colMAR.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAR.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colMAR.Caption = "Período Anterior"
        Me.colMAR.DisplayFormat.FormatString = "n2"
        Me.colMAR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMAR.FieldName = "periodo2"
        Me.colMAR.Name = "colMAR"
        Me.colMAR.OptionsColumn.AllowEdit = False
        Me.colMAR.OptionsColumn.AllowFocus = False
        Me.colMAR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMAR.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMAR.OptionsColumn.AllowMove = False
        Me.colMAR.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMAR.OptionsFilter.AllowAutoFilter = False
        Me.colMAR.OptionsFilter.AllowFilter = False
        Me.colMAR.Visible = True
        Me.colMAR.VisibleIndex = 1
        Me.colMAR.Width = 65
        '
        'colABR
        '
        Me.colABR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colABR.AppearanceHeader.Options.UseFont = True
        Me.colABR.AppearanceHeader.Options.UseTextOptions = True
        Me.colABR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colABR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colABR.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colABR.Caption = "%"
        Me.colABR.DisplayFormat.FormatString = "n2"
        Me.colABR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colABR.FieldName = "por2"
        Me.colABR.Name = "colABR"
        Me.colABR.OptionsColumn.AllowEdit = False
        Me.colABR.OptionsColumn.AllowFocus = False
        Me.colABR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colABR.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colABR.OptionsColumn.AllowMove = False
        Me.colABR.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colABR.OptionsFilter.AllowAutoFilter = False
        Me.colABR.OptionsFilter.AllowFilter = False
        Me.colABR.Visible = True
        Me.colABR.VisibleIndex = 2
        Me.colABR.Width = 65
        '
        'colJAN
        '
        Me.colJAN.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJAN.AppearanceHeader.Options.UseFont = True
        Me.colJAN.AppearanceHeader.Options.UseTextOptions = True
        Me.colJAN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJAN.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJAN.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colJAN.Caption = "Período Atual"
        Me.colJAN.DisplayFormat.FormatString = "n2"
        Me.colJAN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colJAN.FieldName = "periodo1"
        Me.colJAN.Name = "colJAN"
        Me.colJAN.OptionsColumn.AllowEdit = False
        Me.colJAN.OptionsColumn.AllowFocus = False
        Me.colJAN.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colJAN.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colJAN.OptionsColumn.AllowMove = False
        Me.colJAN.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colJAN.OptionsFilter.AllowAutoFilter = False
        Me.colJAN.OptionsFilter.AllowFilter = False
        Me.colJAN.Visible = True
        Me.colJAN.VisibleIndex = 3
        Me.colJAN.Width = 65
        '
        'colFEV
        '
        Me.colFEV.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colFEV.AppearanceHeader.Options.UseFont = True
        Me.colFEV.AppearanceHeader.Options.UseTextOptions = True
        Me.colFEV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFEV.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colFEV.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colFEV.Caption = "%"
        Me.colFEV.DisplayFormat.FormatString = "n2"
        Me.colFEV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFEV.FieldName = "por1"
        Me.colFEV.Name = "colFEV"
        Me.colFEV.OptionsColumn.AllowEdit = False
        Me.colFEV.OptionsColumn.AllowFocus = False
        Me.colFEV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colFEV.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colFEV.OptionsColumn.AllowMove = False
        Me.colFEV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colFEV.OptionsFilter.AllowAutoFilter = False
        Me.colFEV.OptionsFilter.AllowFilter = False
        Me.colFEV.Visible = True
        Me.colFEV.VisibleIndex = 4
        Me.colFEV.Width = 65
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.Caption = "Diferença"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "diferenca"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.OptionsColumn.AllowMove = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn4.Caption = "% Diferença"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "p_diferenca"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.OptionsColumn.AllowMove = False
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 6
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fonte"
        Me.GridColumn1.FieldName = "fonte"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Incidência"
        Me.GridColumn2.FieldName = "incidencia"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        '
        'EsqueletoBindingSource
        '
        Me.EsqueletoBindingSource.DataMember = "esqueleto"
        Me.EsqueletoBindingSource.DataSource = Me.DsDRE
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl2.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.NavBarControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl2.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 782)
        Me.NavBarControl2.TabIndex = 9
        Me.NavBarControl2.Text = "NavBarControl2"
        Me.NavBarControl2.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Filtros"
        Me.NavBarGroup1.ControlContainer = Me.NavBarGroupControlContainer1
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupClientHeight = 715
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.NavBarGroup1.Name = "NavBarGroup1"
        Me.NavBarGroup1.NavigationPaneVisible = False
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavBarGroupControlContainer1.Appearance.Options.UseBackColor = True
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl1)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 749)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.fraProvisoesMatriz)
        Me.PanelControl1.Controls.Add(Me.fraAnterior)
        Me.PanelControl1.Controls.Add(Me.GroupControl12)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(208, 749)
        Me.PanelControl1.TabIndex = 10
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton10)
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 458)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(204, 95)
        Me.PanelControl3.TabIndex = 33
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Options.UseTextOptions = True
        Me.SimpleButton10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton10.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton10.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton10.Location = New System.Drawing.Point(141, 2)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(61, 91)
        Me.SimpleButton10.TabIndex = 5
        Me.SimpleButton10.Text = "Sair"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Options.UseTextOptions = True
        Me.SimpleButton9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton9.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(66, 91)
        Me.SimpleButton9.TabIndex = 4
        Me.SimpleButton9.Text = "Imprimir Resultado"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton8)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 394)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl2.TabIndex = 32
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseTextOptions = True
        Me.SimpleButton8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton8.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(141, 2)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(61, 60)
        Me.SimpleButton8.TabIndex = 3
        Me.SimpleButton8.Text = "Filtrar"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.optFonte)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 338)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl2.TabIndex = 34
        Me.GroupControl2.Text = "Exibir Fonte e Incidência"
        '
        'optFonte
        '
        Me.optFonte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optFonte.Location = New System.Drawing.Point(2, 22)
        Me.optFonte.Name = "optFonte"
        Me.optFonte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFonte.Properties.Appearance.Options.UseFont = True
        Me.optFonte.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optFonte.Size = New System.Drawing.Size(200, 32)
        Me.optFonte.TabIndex = 1
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.cmbLoja)
        Me.GroupControl9.Controls.Add(Me.optLoja)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(2, 250)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(204, 88)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Loja"
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(6, 59)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(193, 24)
        Me.cmbLoja.TabIndex = 0
        '
        'optLoja
        '
        Me.optLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.optLoja.Location = New System.Drawing.Point(2, 22)
        Me.optLoja.Name = "optLoja"
        Me.optLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLoja.Properties.Appearance.Options.UseFont = True
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Matriz")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        Me.optLoja.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.optVisual)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 194)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 56)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Visualização"
        '
        'optVisual
        '
        Me.optVisual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optVisual.Location = New System.Drawing.Point(2, 22)
        Me.optVisual.Name = "optVisual"
        Me.optVisual.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVisual.Properties.Appearance.Options.UseFont = True
        Me.optVisual.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Analítico"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Sintético")})
        Me.optVisual.Size = New System.Drawing.Size(200, 32)
        Me.optVisual.TabIndex = 1
        '
        'fraProvisoesMatriz
        '
        Me.fraProvisoesMatriz.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProvisoesMatriz.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraProvisoesMatriz.AppearanceCaption.Options.UseFont = True
        Me.fraProvisoesMatriz.AppearanceCaption.Options.UseForeColor = True
        Me.fraProvisoesMatriz.Controls.Add(Me.optProvMatriz)
        Me.fraProvisoesMatriz.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraProvisoesMatriz.Location = New System.Drawing.Point(2, 138)
        Me.fraProvisoesMatriz.Name = "fraProvisoesMatriz"
        Me.fraProvisoesMatriz.Size = New System.Drawing.Size(204, 56)
        Me.fraProvisoesMatriz.TabIndex = 9
        Me.fraProvisoesMatriz.Text = "Somar Provisões da Matriz"
        '
        'optProvMatriz
        '
        Me.optProvMatriz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optProvMatriz.Location = New System.Drawing.Point(2, 22)
        Me.optProvMatriz.Name = "optProvMatriz"
        Me.optProvMatriz.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProvMatriz.Properties.Appearance.Options.UseFont = True
        Me.optProvMatriz.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Não"), New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Sim")})
        Me.optProvMatriz.Size = New System.Drawing.Size(200, 32)
        Me.optProvMatriz.TabIndex = 1
        '
        'fraAnterior
        '
        Me.fraAnterior.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAnterior.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraAnterior.AppearanceCaption.Options.UseFont = True
        Me.fraAnterior.AppearanceCaption.Options.UseForeColor = True
        Me.fraAnterior.Controls.Add(Me.LabelControl1)
        Me.fraAnterior.Controls.Add(Me.LabelControl2)
        Me.fraAnterior.Controls.Add(Me.dtAnterior2)
        Me.fraAnterior.Controls.Add(Me.dtAnterior1)
        Me.fraAnterior.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("-1 Ano", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraAnterior.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraAnterior.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAnterior.Location = New System.Drawing.Point(2, 70)
        Me.fraAnterior.Name = "fraAnterior"
        Me.fraAnterior.Size = New System.Drawing.Size(204, 68)
        Me.fraAnterior.TabIndex = 35
        Me.fraAnterior.Text = "Período Anterior"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "DE:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(107, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "ATÉ:"
        '
        'dtAnterior2
        '
        Me.dtAnterior2.EditValue = Nothing
        Me.dtAnterior2.Location = New System.Drawing.Point(104, 39)
        Me.dtAnterior2.Name = "dtAnterior2"
        Me.dtAnterior2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtAnterior2.Properties.Appearance.Options.UseFont = True
        Me.dtAnterior2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAnterior2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAnterior2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtAnterior2.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtAnterior2.Size = New System.Drawing.Size(95, 24)
        Me.dtAnterior2.TabIndex = 16
        '
        'dtAnterior1
        '
        Me.dtAnterior1.EditValue = Nothing
        Me.dtAnterior1.Location = New System.Drawing.Point(6, 39)
        Me.dtAnterior1.Name = "dtAnterior1"
        Me.dtAnterior1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtAnterior1.Properties.Appearance.Options.UseFont = True
        Me.dtAnterior1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAnterior1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtAnterior1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtAnterior1.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtAnterior1.Size = New System.Drawing.Size(95, 24)
        Me.dtAnterior1.TabIndex = 15
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.LabelControl6)
        Me.GroupControl12.Controls.Add(Me.LabelControl7)
        Me.GroupControl12.Controls.Add(Me.dtVence2)
        Me.GroupControl12.Controls.Add(Me.dtVence1)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(204, 68)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Período Atual"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(6, 26)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl6.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "DE:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(107, 26)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl7.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "ATÉ:"
        '
        'dtVence2
        '
        Me.dtVence2.EditValue = Nothing
        Me.dtVence2.Location = New System.Drawing.Point(104, 39)
        Me.dtVence2.Name = "dtVence2"
        Me.dtVence2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence2.Properties.Appearance.Options.UseFont = True
        Me.dtVence2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence2.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence2.Size = New System.Drawing.Size(95, 24)
        Me.dtVence2.TabIndex = 16
        '
        'dtVence1
        '
        Me.dtVence1.EditValue = Nothing
        Me.dtVence1.Location = New System.Drawing.Point(6, 39)
        Me.dtVence1.Name = "dtVence1"
        Me.dtVence1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtVence1.Properties.Appearance.Options.UseFont = True
        Me.dtVence1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtVence1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.DateTimeMaskManager))
        Me.dtVence1.Properties.MaskSettings.Set("useAdvancingCaret", True)
        Me.dtVence1.Size = New System.Drawing.Size(95, 24)
        Me.dtVence1.TabIndex = 15
        '
        'frmDREComparativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1211, 782)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.NavBarControl2)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmDREComparativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DRE Comparativo por Período"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsqueletocomparaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDRE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EsqueletoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optFonte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.optVisual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraProvisoesMatriz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProvisoesMatriz.ResumeLayout(False)
        CType(Me.optProvMatriz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAnterior, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAnterior.ResumeLayout(False)
        Me.fraAnterior.PerformLayout()
        CType(Me.dtAnterior2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAnterior2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAnterior1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAnterior1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.dtVence2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVence1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents EsqueletoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDRE As LordaNor.dsDRE
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcodigocor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFEV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colABR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtVence2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtVence1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optVisual As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents fraProvisoesMatriz As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optProvMatriz As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optFonte As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents EsqueletocomparaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fraAnterior As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtAnterior2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtAnterior1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
End Class
