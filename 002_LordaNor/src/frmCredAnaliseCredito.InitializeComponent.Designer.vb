Partial Class frmCredAnaliseCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredAnaliseCredito))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AnalisecamposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCrediario = New LordaNor.dsCrediario()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colconteudo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraAnalise = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.CredanaliseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodloja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.colcodusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colretaguarda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CredorigemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colrestricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StatusgeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colscore = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collimitec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collimites = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.fraPlanos = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.CredplanossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.pctAprova = New DevExpress.XtraEditors.SvgImageBox()
        Me.pctReprova = New DevExpress.XtraEditors.SvgImageBox()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.vlcompras = New DevExpress.XtraEditors.CalcEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEscolherS = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.CredplanoscBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltementrada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.vlcomprac = New DevExpress.XtraEditors.CalcEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEscolherC = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbLoja = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdAnalise = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteS = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteC = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblSituacao = New DevExpress.XtraEditors.LabelControl()
        Me.pctAnalise = New DevExpress.XtraEditors.SvgImageBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValidade = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTipoAnalise = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteLiquidoS = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lblParcelasAbertoS = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteTotalS = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteLiquidoC = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.lblParcelasAbertoC = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimiteTotalC = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnalisecamposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAnalise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAnalise.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredanaliseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredorigemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.fraPlanos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPlanos.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredplanossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.pctAprova, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctReprova, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.vlcompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CredplanoscBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.vlcomprac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pctAnalise, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Aprovação"
        Me.GridColumn1.FieldName = "aprovado"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 35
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
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AnalisecamposBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(8, 196)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(360, 413)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AnalisecamposBindingSource
        '
        Me.AnalisecamposBindingSource.DataMember = "analise_campos"
        Me.AnalisecamposBindingSource.DataSource = Me.DsCrediario
        '
        'DsCrediario
        '
        Me.DsCrediario.DataSetName = "dsCrediario"
        Me.DsCrediario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.coldescricao, Me.colconteudo})
        GridFormatRule1.Column = Me.GridColumn1
        GridFormatRule1.ColumnApplyTo = Me.GridColumn1
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.HighPriority = True
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = False
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 28
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 230
        '
        'colconteudo
        '
        Me.colconteudo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colconteudo.AppearanceCell.Options.UseFont = True
        Me.colconteudo.AppearanceCell.Options.UseTextOptions = True
        Me.colconteudo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colconteudo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colconteudo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colconteudo.Caption = "Conteúdo"
        Me.colconteudo.FieldName = "conteudo"
        Me.colconteudo.Name = "colconteudo"
        Me.colconteudo.OptionsColumn.AllowEdit = False
        Me.colconteudo.OptionsColumn.AllowFocus = False
        Me.colconteudo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colconteudo.OptionsFilter.AllowAutoFilter = False
        Me.colconteudo.OptionsFilter.AllowFilter = False
        Me.colconteudo.Visible = True
        Me.colconteudo.VisibleIndex = 2
        Me.colconteudo.Width = 93
        '
        'fraAnalise
        '
        Me.fraAnalise.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAnalise.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraAnalise.AppearanceCaption.Options.UseFont = True
        Me.fraAnalise.AppearanceCaption.Options.UseForeColor = True
        Me.fraAnalise.CaptionImageOptions.Image = My.Resources.Resources.altura30
        Me.fraAnalise.Controls.Add(Me.GridControl2)
        ButtonImageOptions3.Image = My.Resources.Resources.lupa16
        Me.fraAnalise.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Ver Detalhes", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraAnalise.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraAnalise.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAnalise.Location = New System.Drawing.Point(0, 0)
        Me.fraAnalise.Name = "fraAnalise"
        Me.fraAnalise.Size = New System.Drawing.Size(718, 115)
        Me.fraAnalise.TabIndex = 2
        Me.fraAnalise.Text = "Última Análise"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CredanaliseBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 33)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(714, 80)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'CredanaliseBindingSource
        '
        Me.CredanaliseBindingSource.DataMember = "cred_analise"
        Me.CredanaliseBindingSource.DataSource = Me.DsCrediario
        '
        'GridView2
        '
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colcodloja, Me.colcodusuario, Me.colretaguarda, Me.colrestricao, Me.colscore, Me.collimitec, Me.collimites})
        GridFormatRule2.Name = "Format0"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.HighPriority = True
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = False
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.GridView2.FormatRules.Add(GridFormatRule2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.RowHeight = 28
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldata.OptionsFilter.AllowAutoFilter = False
        Me.coldata.OptionsFilter.AllowFilter = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldata.Width = 76
        '
        'colcodloja
        '
        Me.colcodloja.AppearanceCell.Options.UseTextOptions = True
        Me.colcodloja.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodloja.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodloja.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodloja.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodloja.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodloja.Caption = "Loja"
        Me.colcodloja.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colcodloja.FieldName = "codloja"
        Me.colcodloja.Name = "colcodloja"
        Me.colcodloja.OptionsColumn.AllowEdit = False
        Me.colcodloja.OptionsColumn.AllowFocus = False
        Me.colcodloja.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodloja.OptionsFilter.AllowAutoFilter = False
        Me.colcodloja.OptionsFilter.AllowFilter = False
        Me.colcodloja.Visible = True
        Me.colcodloja.VisibleIndex = 1
        Me.colcodloja.Width = 83
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja")})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.LojaBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "fantasia"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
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
        'colcodusuario
        '
        Me.colcodusuario.AppearanceCell.Options.UseTextOptions = True
        Me.colcodusuario.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodusuario.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodusuario.AppearanceHeader.Options.UseTextOptions = True
        Me.colcodusuario.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcodusuario.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcodusuario.Caption = "Usuário"
        Me.colcodusuario.FieldName = "usuario_descricao"
        Me.colcodusuario.Name = "colcodusuario"
        Me.colcodusuario.OptionsColumn.AllowEdit = False
        Me.colcodusuario.OptionsColumn.AllowFocus = False
        Me.colcodusuario.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcodusuario.OptionsFilter.AllowAutoFilter = False
        Me.colcodusuario.OptionsFilter.AllowFilter = False
        Me.colcodusuario.Visible = True
        Me.colcodusuario.VisibleIndex = 2
        Me.colcodusuario.Width = 85
        '
        'colretaguarda
        '
        Me.colretaguarda.AppearanceCell.Options.UseTextOptions = True
        Me.colretaguarda.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretaguarda.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colretaguarda.AppearanceHeader.Options.UseTextOptions = True
        Me.colretaguarda.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colretaguarda.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colretaguarda.Caption = "Origem"
        Me.colretaguarda.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colretaguarda.FieldName = "codorigem"
        Me.colretaguarda.Name = "colretaguarda"
        Me.colretaguarda.OptionsColumn.AllowEdit = False
        Me.colretaguarda.OptionsColumn.AllowFocus = False
        Me.colretaguarda.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colretaguarda.OptionsFilter.AllowAutoFilter = False
        Me.colretaguarda.OptionsFilter.AllowFilter = False
        Me.colretaguarda.Visible = True
        Me.colretaguarda.VisibleIndex = 3
        Me.colretaguarda.Width = 216
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Origem", 55, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.CredorigemBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "codigo"
        '
        'CredorigemBindingSource
        '
        Me.CredorigemBindingSource.DataMember = "cred_origem"
        Me.CredorigemBindingSource.DataSource = Me.DsCrediario
        '
        'colrestricao
        '
        Me.colrestricao.AppearanceCell.Options.UseTextOptions = True
        Me.colrestricao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrestricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrestricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrestricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colrestricao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colrestricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colrestricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colrestricao.Caption = "Restrição"
        Me.colrestricao.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colrestricao.FieldName = "restricao"
        Me.colrestricao.Name = "colrestricao"
        Me.colrestricao.OptionsColumn.AllowEdit = False
        Me.colrestricao.OptionsColumn.AllowFocus = False
        Me.colrestricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colrestricao.OptionsFilter.AllowAutoFilter = False
        Me.colrestricao.OptionsFilter.AllowFilter = False
        Me.colrestricao.Visible = True
        Me.colrestricao.VisibleIndex = 4
        Me.colrestricao.Width = 65
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sim_nao", "Restrição", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.StatusgeralBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "sim_nao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'StatusgeralBindingSource
        '
        Me.StatusgeralBindingSource.DataMember = "status_geral"
        Me.StatusgeralBindingSource.DataSource = Me.DsCadastros
        '
        'colscore
        '
        Me.colscore.AppearanceCell.Options.UseTextOptions = True
        Me.colscore.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colscore.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colscore.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colscore.AppearanceHeader.Options.UseTextOptions = True
        Me.colscore.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colscore.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colscore.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colscore.Caption = "Score"
        Me.colscore.FieldName = "score"
        Me.colscore.Name = "colscore"
        Me.colscore.OptionsColumn.AllowEdit = False
        Me.colscore.OptionsColumn.AllowFocus = False
        Me.colscore.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colscore.OptionsFilter.AllowAutoFilter = False
        Me.colscore.OptionsFilter.AllowFilter = False
        Me.colscore.Visible = True
        Me.colscore.VisibleIndex = 5
        Me.colscore.Width = 55
        '
        'collimitec
        '
        Me.collimitec.AppearanceCell.Options.UseTextOptions = True
        Me.collimitec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collimitec.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collimitec.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collimitec.AppearanceHeader.Options.UseTextOptions = True
        Me.collimitec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collimitec.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collimitec.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collimitec.Caption = "Limite c/ Entrada"
        Me.collimitec.FieldName = "limitec"
        Me.collimitec.Name = "collimitec"
        Me.collimitec.OptionsColumn.AllowEdit = False
        Me.collimitec.OptionsColumn.AllowFocus = False
        Me.collimitec.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.collimitec.OptionsFilter.AllowAutoFilter = False
        Me.collimitec.OptionsFilter.AllowFilter = False
        Me.collimitec.Visible = True
        Me.collimitec.VisibleIndex = 6
        Me.collimitec.Width = 60
        '
        'collimites
        '
        Me.collimites.AppearanceCell.Options.UseTextOptions = True
        Me.collimites.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collimites.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collimites.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collimites.AppearanceHeader.Options.UseTextOptions = True
        Me.collimites.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collimites.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.collimites.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.collimites.Caption = "Limite s/ Entrada"
        Me.collimites.FieldName = "limites"
        Me.collimites.Name = "collimites"
        Me.collimites.OptionsColumn.AllowEdit = False
        Me.collimites.OptionsColumn.AllowFocus = False
        Me.collimites.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.collimites.OptionsFilter.AllowAutoFilter = False
        Me.collimites.OptionsFilter.AllowFilter = False
        Me.collimites.Visible = True
        Me.collimites.VisibleIndex = 7
        Me.collimites.Width = 76
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(720, 661)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.fraPlanos)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.altura30
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(718, 621)
        Me.XtraTabPage1.Text = "Parcelas e Planos"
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
        Me.fraPlanos.Location = New System.Drawing.Point(0, 116)
        Me.fraPlanos.Name = "fraPlanos"
        Me.fraPlanos.Size = New System.Drawing.Size(718, 505)
        Me.fraPlanos.TabIndex = 1
        Me.fraPlanos.Text = "Planos Disponíveis"
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl15.Controls.Add(Me.GridControl4)
        Me.GroupControl15.Controls.Add(Me.PanelControl5)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(358, 33)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(353, 470)
        Me.GroupControl15.TabIndex = 2
        Me.GroupControl15.Text = "Sem Entrada"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.CredplanossBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(2, 102)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(349, 366)
        Me.GridControl4.TabIndex = 8
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'CredplanossBindingSource
        '
        Me.CredplanossBindingSource.DataMember = "cred_planoss"
        Me.CredplanossBindingSource.DataSource = Me.DsCrediario
        '
        'GridView4
        '
        Me.GridView4.ColumnPanelRowHeight = 50
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7})
        GridFormatRule3.Column = Me.GridColumn7
        GridFormatRule3.ColumnApplyTo = Me.GridColumn3
        GridFormatRule3.Name = "Format0"
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Options.HighPriority = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue3.Value1 = False
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView4.FormatRules.Add(GridFormatRule3)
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
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.pctAprova)
        Me.PanelControl5.Controls.Add(Me.pctReprova)
        Me.PanelControl5.Controls.Add(Me.GroupControl17)
        Me.PanelControl5.Controls.Add(Me.SimpleButton2)
        Me.PanelControl5.Controls.Add(Me.cmdEscolherS)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(349, 80)
        Me.PanelControl5.TabIndex = 9
        '
        'pctAprova
        '
        Me.pctAprova.Location = New System.Drawing.Point(143, 24)
        Me.pctAprova.Name = "pctAprova"
        Me.pctAprova.Size = New System.Drawing.Size(30, 33)
        Me.pctAprova.SvgImage = CType(resources.GetObject("pctAprova.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.pctAprova.TabIndex = 12
        Me.pctAprova.Text = "SvgImageBox1"
        Me.pctAprova.Visible = False
        '
        'pctReprova
        '
        Me.pctReprova.Location = New System.Drawing.Point(179, 24)
        Me.pctReprova.Name = "pctReprova"
        Me.pctReprova.Size = New System.Drawing.Size(30, 33)
        Me.pctReprova.SvgImage = CType(resources.GetObject("pctReprova.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.pctReprova.TabIndex = 11
        Me.pctReprova.Text = "SvgImageBox1"
        Me.pctReprova.Visible = False
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.vlcompras)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(128, 76)
        Me.GroupControl17.TabIndex = 3
        Me.GroupControl17.Text = "Valor da Compra"
        '
        'vlcompras
        '
        Me.vlcompras.EnterMoveNextControl = True
        Me.vlcompras.Location = New System.Drawing.Point(5, 25)
        Me.vlcompras.Name = "vlcompras"
        Me.vlcompras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlcompras.Properties.Appearance.Options.UseFont = True
        Me.vlcompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.vlcompras.Properties.DisplayFormat.FormatString = "n2"
        Me.vlcompras.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlcompras.Properties.EditFormat.FormatString = "n2"
        Me.vlcompras.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlcompras.Properties.Mask.EditMask = "n2"
        Me.vlcompras.Properties.MaxLength = 8
        Me.vlcompras.Properties.NullText = "0"
        Me.vlcompras.Size = New System.Drawing.Size(116, 28)
        Me.vlcompras.TabIndex = 3
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(233, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(57, 76)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Atualizar Valores"
        '
        'cmdEscolherS
        '
        Me.cmdEscolherS.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEscolherS.Appearance.Options.UseFont = True
        Me.cmdEscolherS.Appearance.Options.UseTextOptions = True
        Me.cmdEscolherS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEscolherS.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdEscolherS.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEscolherS.ImageOptions.SvgImage = CType(resources.GetObject("cmdEscolherS.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEscolherS.Location = New System.Drawing.Point(290, 2)
        Me.cmdEscolherS.Name = "cmdEscolherS"
        Me.cmdEscolherS.Size = New System.Drawing.Size(57, 76)
        Me.cmdEscolherS.TabIndex = 9
        Me.cmdEscolherS.Text = "Escolher Plano"
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.GridControl3)
        Me.GroupControl14.Controls.Add(Me.PanelControl4)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 33)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(356, 470)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Com Entrada"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CredplanoscBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 102)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(352, 366)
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
        GridFormatRule4.Column = Me.GridColumn5
        GridFormatRule4.ColumnApplyTo = Me.GridColumn2
        GridFormatRule4.Name = "Format0"
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        FormatConditionRuleValue4.Appearance.Options.HighPriority = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue4.Value1 = False
        GridFormatRule4.Rule = FormatConditionRuleValue4
        Me.GridView3.FormatRules.Add(GridFormatRule4)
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
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl16)
        Me.PanelControl4.Controls.Add(Me.SimpleButton3)
        Me.PanelControl4.Controls.Add(Me.SimpleButton1)
        Me.PanelControl4.Controls.Add(Me.cmdEscolherC)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 22)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(352, 80)
        Me.PanelControl4.TabIndex = 8
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.vlcomprac)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(128, 76)
        Me.GroupControl16.TabIndex = 2
        Me.GroupControl16.Text = "Valor da Compra"
        '
        'vlcomprac
        '
        Me.vlcomprac.EnterMoveNextControl = True
        Me.vlcomprac.Location = New System.Drawing.Point(5, 27)
        Me.vlcomprac.Name = "vlcomprac"
        Me.vlcomprac.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlcomprac.Properties.Appearance.Options.UseFont = True
        Me.vlcomprac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.vlcomprac.Properties.DisplayFormat.FormatString = "n2"
        Me.vlcomprac.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlcomprac.Properties.EditFormat.FormatString = "n2"
        Me.vlcomprac.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.vlcomprac.Properties.Mask.EditMask = "n2"
        Me.vlcomprac.Properties.MaxLength = 8
        Me.vlcomprac.Properties.NullText = "0"
        Me.vlcomprac.Size = New System.Drawing.Size(116, 28)
        Me.vlcomprac.TabIndex = 2
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(179, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(57, 76)
        Me.SimpleButton3.TabIndex = 7
        Me.SimpleButton3.Text = "Alterar Entrada"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(236, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(57, 76)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Atualizar Valores"
        '
        'cmdEscolherC
        '
        Me.cmdEscolherC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEscolherC.Appearance.Options.UseFont = True
        Me.cmdEscolherC.Appearance.Options.UseTextOptions = True
        Me.cmdEscolherC.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEscolherC.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdEscolherC.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEscolherC.ImageOptions.SvgImage = CType(resources.GetObject("cmdEscolherC.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdEscolherC.Location = New System.Drawing.Point(293, 2)
        Me.cmdEscolherC.Name = "cmdEscolherC"
        Me.cmdEscolherC.Size = New System.Drawing.Size(57, 76)
        Me.cmdEscolherC.TabIndex = 8
        Me.cmdEscolherC.Text = "Escolher Plano"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(718, 116)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.cmbLoja)
        Me.PanelControl8.Controls.Add(Me.cmdAnalise)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl8.Location = New System.Drawing.Point(419, 2)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(216, 112)
        Me.PanelControl8.TabIndex = 8
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(9, 79)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 15
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(199, 28)
        Me.cmbLoja.TabIndex = 6
        '
        'cmdAnalise
        '
        Me.cmdAnalise.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalise.Appearance.Options.UseFont = True
        Me.cmdAnalise.Appearance.Options.UseTextOptions = True
        Me.cmdAnalise.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdAnalise.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAnalise.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnalise.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnalise.Location = New System.Drawing.Point(9, 7)
        Me.cmdAnalise.Name = "cmdAnalise"
        Me.cmdAnalise.Size = New System.Drawing.Size(199, 66)
        Me.cmdAnalise.TabIndex = 5
        Me.cmdAnalise.Text = "Atualizar Análise de Crédito"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl7)
        Me.PanelControl6.Controls.Add(Me.PanelControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(417, 112)
        Me.PanelControl6.TabIndex = 3
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl2)
        Me.PanelControl7.Controls.Add(Me.GroupControl1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(413, 71)
        Me.PanelControl7.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblLimiteS)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(197, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(214, 67)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Limite Disponível sem Entrada"
        '
        'lblLimiteS
        '
        Me.lblLimiteS.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteS.Appearance.Options.UseFont = True
        Me.lblLimiteS.Appearance.Options.UseTextOptions = True
        Me.lblLimiteS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteS.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteS.Name = "lblLimiteS"
        Me.lblLimiteS.Size = New System.Drawing.Size(210, 43)
        Me.lblLimiteS.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblLimiteC)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(195, 67)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Limite Disponível com Entrada"
        '
        'lblLimiteC
        '
        Me.lblLimiteC.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteC.Appearance.Options.UseFont = True
        Me.lblLimiteC.Appearance.Options.UseTextOptions = True
        Me.lblLimiteC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteC.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteC.Name = "lblLimiteC"
        Me.lblLimiteC.Size = New System.Drawing.Size(191, 43)
        Me.lblLimiteC.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblSituacao)
        Me.PanelControl2.Controls.Add(Me.pctAnalise)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 73)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(413, 37)
        Me.PanelControl2.TabIndex = 2
        '
        'lblSituacao
        '
        Me.lblSituacao.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSituacao.Appearance.Options.UseFont = True
        Me.lblSituacao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSituacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSituacao.Location = New System.Drawing.Point(32, 2)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblSituacao.Size = New System.Drawing.Size(379, 33)
        Me.lblSituacao.TabIndex = 0
        '
        'pctAnalise
        '
        Me.pctAnalise.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctAnalise.Location = New System.Drawing.Point(2, 2)
        Me.pctAnalise.Name = "pctAnalise"
        Me.pctAnalise.Size = New System.Drawing.Size(30, 33)
        Me.pctAnalise.TabIndex = 10
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Appearance.Options.UseTextOptions = True
        Me.SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(635, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(81, 112)
        Me.SimpleButton4.TabIndex = 7
        Me.SimpleButton4.Text = "Sair"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage2.Controls.Add(Me.fraAnalise)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(718, 621)
        Me.XtraTabPage2.Text = "Pré Análise"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.ImageOptions.Image = My.Resources.Resources.sair
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton5.Location = New System.Drawing.Point(377, 372)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(79, 104)
        Me.SimpleButton5.TabIndex = 8
        Me.SimpleButton5.Text = "Sair"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl12)
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Location = New System.Drawing.Point(8, 122)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(697, 68)
        Me.PanelControl3.TabIndex = 4
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.lblValidade)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(364, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(331, 64)
        Me.GroupControl12.TabIndex = 2
        Me.GroupControl12.Text = "Validade da Consulta"
        '
        'lblValidade
        '
        Me.lblValidade.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidade.Appearance.Options.UseFont = True
        Me.lblValidade.Appearance.Options.UseTextOptions = True
        Me.lblValidade.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblValidade.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblValidade.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValidade.Location = New System.Drawing.Point(2, 22)
        Me.lblValidade.Name = "lblValidade"
        Me.lblValidade.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblValidade.Size = New System.Drawing.Size(327, 40)
        Me.lblValidade.TabIndex = 0
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.Controls.Add(Me.lblTipoAnalise)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(362, 64)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Método para apuração do Limite"
        '
        'lblTipoAnalise
        '
        Me.lblTipoAnalise.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoAnalise.Appearance.Options.UseFont = True
        Me.lblTipoAnalise.Appearance.Options.UseTextOptions = True
        Me.lblTipoAnalise.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTipoAnalise.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTipoAnalise.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipoAnalise.Location = New System.Drawing.Point(2, 22)
        Me.lblTipoAnalise.Name = "lblTipoAnalise"
        Me.lblTipoAnalise.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTipoAnalise.Size = New System.Drawing.Size(358, 40)
        Me.lblTipoAnalise.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.GroupControl8)
        Me.GroupControl3.Controls.Add(Me.GroupControl9)
        Me.GroupControl3.Controls.Add(Me.GroupControl10)
        Me.GroupControl3.Location = New System.Drawing.Point(377, 284)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(329, 82)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Limite Disponível sem Entrada"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.lblLimiteLiquidoS)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(218, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(109, 58)
        Me.GroupControl8.TabIndex = 6
        Me.GroupControl8.Text = "Limite Disponível"
        '
        'lblLimiteLiquidoS
        '
        Me.lblLimiteLiquidoS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteLiquidoS.Appearance.Options.UseFont = True
        Me.lblLimiteLiquidoS.Appearance.Options.UseTextOptions = True
        Me.lblLimiteLiquidoS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteLiquidoS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteLiquidoS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteLiquidoS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteLiquidoS.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteLiquidoS.Name = "lblLimiteLiquidoS"
        Me.lblLimiteLiquidoS.Size = New System.Drawing.Size(105, 34)
        Me.lblLimiteLiquidoS.TabIndex = 0
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.lblParcelasAbertoS)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(110, 22)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(108, 58)
        Me.GroupControl9.TabIndex = 5
        Me.GroupControl9.Text = "Parcelas Aberto"
        '
        'lblParcelasAbertoS
        '
        Me.lblParcelasAbertoS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParcelasAbertoS.Appearance.Options.UseFont = True
        Me.lblParcelasAbertoS.Appearance.Options.UseTextOptions = True
        Me.lblParcelasAbertoS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblParcelasAbertoS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParcelasAbertoS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParcelasAbertoS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParcelasAbertoS.Location = New System.Drawing.Point(2, 22)
        Me.lblParcelasAbertoS.Name = "lblParcelasAbertoS"
        Me.lblParcelasAbertoS.Size = New System.Drawing.Size(104, 34)
        Me.lblParcelasAbertoS.TabIndex = 0
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.lblLimiteTotalS)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(108, 58)
        Me.GroupControl10.TabIndex = 4
        Me.GroupControl10.Text = "Limite Total"
        '
        'lblLimiteTotalS
        '
        Me.lblLimiteTotalS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteTotalS.Appearance.Options.UseFont = True
        Me.lblLimiteTotalS.Appearance.Options.UseTextOptions = True
        Me.lblLimiteTotalS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteTotalS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteTotalS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteTotalS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteTotalS.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteTotalS.Name = "lblLimiteTotalS"
        Me.lblLimiteTotalS.Size = New System.Drawing.Size(104, 34)
        Me.lblLimiteTotalS.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.GroupControl7)
        Me.GroupControl4.Controls.Add(Me.GroupControl6)
        Me.GroupControl4.Controls.Add(Me.GroupControl5)
        Me.GroupControl4.Location = New System.Drawing.Point(377, 196)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(329, 82)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Limite Disponível com Entrada"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.lblLimiteLiquidoC)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(218, 22)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(109, 58)
        Me.GroupControl7.TabIndex = 3
        Me.GroupControl7.Text = "Limite Disponível"
        '
        'lblLimiteLiquidoC
        '
        Me.lblLimiteLiquidoC.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteLiquidoC.Appearance.Options.UseFont = True
        Me.lblLimiteLiquidoC.Appearance.Options.UseTextOptions = True
        Me.lblLimiteLiquidoC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteLiquidoC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteLiquidoC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteLiquidoC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteLiquidoC.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteLiquidoC.Name = "lblLimiteLiquidoC"
        Me.lblLimiteLiquidoC.Size = New System.Drawing.Size(105, 34)
        Me.lblLimiteLiquidoC.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.lblParcelasAbertoC)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(110, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(108, 58)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Parcelas Aberto"
        '
        'lblParcelasAbertoC
        '
        Me.lblParcelasAbertoC.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParcelasAbertoC.Appearance.Options.UseFont = True
        Me.lblParcelasAbertoC.Appearance.Options.UseTextOptions = True
        Me.lblParcelasAbertoC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblParcelasAbertoC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblParcelasAbertoC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblParcelasAbertoC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblParcelasAbertoC.Location = New System.Drawing.Point(2, 22)
        Me.lblParcelasAbertoC.Name = "lblParcelasAbertoC"
        Me.lblParcelasAbertoC.Size = New System.Drawing.Size(104, 34)
        Me.lblParcelasAbertoC.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblLimiteTotalC)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(108, 58)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Limite Total"
        '
        'lblLimiteTotalC
        '
        Me.lblLimiteTotalC.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimiteTotalC.Appearance.Options.UseFont = True
        Me.lblLimiteTotalC.Appearance.Options.UseTextOptions = True
        Me.lblLimiteTotalC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLimiteTotalC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLimiteTotalC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLimiteTotalC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimiteTotalC.Location = New System.Drawing.Point(2, 22)
        Me.lblLimiteTotalC.Name = "lblLimiteTotalC"
        Me.lblLimiteTotalC.Size = New System.Drawing.Size(104, 34)
        Me.lblLimiteTotalC.TabIndex = 0
        '
        'frmCredAnaliseCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 661)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredAnaliseCredito"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Análise de Crédito"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnalisecamposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCrediario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAnalise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAnalise.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredanaliseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredorigemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusgeralBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.fraPlanos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPlanos.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredplanossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.pctAprova, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctReprova, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.vlcompras.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CredplanoscBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.vlcomprac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pctAnalise, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
