<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPR_ComboCriar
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
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPR_ComboCriar))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.calQtd = New DevExpress.XtraEditors.CalcEdit()
        Me.fraValor = New DevExpress.XtraEditors.GroupControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.fraListaConfirma = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PrcombolistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBancas = New LordaNor.dsBancas()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colvalorlista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.calQtd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValor.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraListaConfirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraListaConfirma.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrcombolistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtDescricao)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(497, 57)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Descrição do Combo"
        '
        'txtDescricao
        '
        Me.txtDescricao.EditValue = ""
        Me.txtDescricao.Location = New System.Drawing.Point(5, 25)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescricao.Properties.MaxLength = 50
        Me.txtDescricao.Size = New System.Drawing.Size(491, 26)
        Me.txtDescricao.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.fraValor)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 59)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(497, 97)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.optTipo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(233, 93)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Tipo de Combo"
        '
        'optTipo
        '
        Me.optTipo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optTipo.Location = New System.Drawing.Point(2, 22)
        Me.optTipo.Name = "optTipo"
        Me.optTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTipo.Properties.Appearance.Options.UseFont = True
        Me.optTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Grupo de Produtos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "A partir da Quantidade de Itens")})
        Me.optTipo.Size = New System.Drawing.Size(229, 69)
        Me.optTipo.TabIndex = 23
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.calQtd)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(235, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(130, 93)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Quantidade"
        '
        'calQtd
        '
        Me.calQtd.Location = New System.Drawing.Point(6, 39)
        Me.calQtd.Name = "calQtd"
        Me.calQtd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calQtd.Properties.Appearance.Options.UseFont = True
        Me.calQtd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calQtd.Properties.DisplayFormat.FormatString = "n0"
        Me.calQtd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calQtd.Properties.EditFormat.FormatString = "n0"
        Me.calQtd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calQtd.Properties.MaskSettings.Set("mask", "n0")
        Me.calQtd.Properties.MaxLength = 2
        Me.calQtd.Size = New System.Drawing.Size(118, 32)
        Me.calQtd.TabIndex = 0
        '
        'fraValor
        '
        Me.fraValor.Controls.Add(Me.calValor)
        Me.fraValor.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraValor.Location = New System.Drawing.Point(365, 2)
        Me.fraValor.Name = "fraValor"
        Me.fraValor.Size = New System.Drawing.Size(130, 93)
        Me.fraValor.TabIndex = 2
        Me.fraValor.Text = "Valor"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(6, 39)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.EditFormat.FormatString = "n2"
        Me.calValor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.MaskSettings.Set("mask", "n2")
        Me.calValor.Properties.MaxLength = 7
        Me.calValor.Size = New System.Drawing.Size(119, 32)
        Me.calValor.TabIndex = 0
        '
        'fraListaConfirma
        '
        Me.fraListaConfirma.Controls.Add(Me.GridControl1)
        Me.fraListaConfirma.Controls.Add(Me.PanelControl3)
        Me.fraListaConfirma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraListaConfirma.Location = New System.Drawing.Point(0, 200)
        Me.fraListaConfirma.Name = "fraListaConfirma"
        Me.fraListaConfirma.Size = New System.Drawing.Size(501, 362)
        Me.fraListaConfirma.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PrcombolistaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(497, 289)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PrcombolistaBindingSource
        '
        Me.PrcombolistaBindingSource.DataMember = "pr_combolista"
        Me.PrcombolistaBindingSource.DataSource = Me.DsBancas
        '
        'DsBancas
        '
        Me.DsBancas.DataSetName = "dsBancas"
        Me.DsBancas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colvalorlista})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Nome da Lista"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RepositoryItemTextEdit1.MaxLength = 15
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colvalorlista
        '
        Me.colvalorlista.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorlista.AppearanceCell.Options.UseFont = True
        Me.colvalorlista.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorlista.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorlista.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorlista.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalorlista.AppearanceHeader.Options.UseFont = True
        Me.colvalorlista.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorlista.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorlista.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorlista.Caption = "Valor do Item"
        Me.colvalorlista.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvalorlista.FieldName = "valorlista"
        Me.colvalorlista.Name = "colvalorlista"
        Me.colvalorlista.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "valorlista", "{0:n2}")})
        Me.colvalorlista.Visible = True
        Me.colvalorlista.VisibleIndex = 1
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.MaskSettings.Set("mask", "n2")
        Me.RepositoryItemCalcEdit1.MaxLength = 7
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 291)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(497, 69)
        Me.PanelControl3.TabIndex = 3
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Confirma"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(430, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Cancela"
        '
        'fraTopo
        '
        Me.fraTopo.Controls.Add(Me.PanelControl2)
        Me.fraTopo.Controls.Add(Me.PanelControl1)
        Me.fraTopo.Controls.Add(Me.GroupControl1)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(0, 0)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(501, 200)
        Me.fraTopo.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 156)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(497, 45)
        Me.PanelControl2.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(401, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(94, 41)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Avançar"
        '
        'frmPR_ComboCriar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 562)
        Me.Controls.Add(Me.fraListaConfirma)
        Me.Controls.Add(Me.fraTopo)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPR_ComboCriar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Criar Combo"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.calQtd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValor.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraListaConfirma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraListaConfirma.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrcombolistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBancas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraValor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents calQtd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents fraListaConfirma As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PrcombolistaBindingSource As BindingSource
    Friend WithEvents DsBancas As dsBancas
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colvalorlista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
End Class
