<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLojasCartaoProprio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLojasCartaoProprio))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.lblLoja = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraParametrosGerais = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtBasic = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSenha = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDNS = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RpeparcelamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRPE = New LordaNor.dsRPE()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparceladoadm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.calEstabelecimento = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraParametrosGerais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraParametrosGerais.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtBasic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtDNS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RpeparcelamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRPE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calEstabelecimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLoja
        '
        Me.lblLoja.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoja.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblLoja.Appearance.Options.UseFont = True
        Me.lblLoja.Appearance.Options.UseForeColor = True
        Me.lblLoja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblLoja.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLoja.Location = New System.Drawing.Point(0, 0)
        Me.lblLoja.Name = "lblLoja"
        Me.lblLoja.Padding = New System.Windows.Forms.Padding(5)
        Me.lblLoja.Size = New System.Drawing.Size(542, 33)
        Me.lblLoja.TabIndex = 3
        Me.lblLoja.Text = "LabelControl6"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton1)
        Me.PanelControl3.Controls.Add(Me.SimpleButton6)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 540)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(542, 75)
        Me.PanelControl3.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 71)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Salvar"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton6.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(475, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(65, 71)
        Me.SimpleButton6.TabIndex = 3
        Me.SimpleButton6.Text = "Cancela"
        '
        'fraParametrosGerais
        '
        Me.fraParametrosGerais.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraParametrosGerais.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraParametrosGerais.AppearanceCaption.Options.UseFont = True
        Me.fraParametrosGerais.AppearanceCaption.Options.UseForeColor = True
        Me.fraParametrosGerais.Controls.Add(Me.GroupControl5)
        Me.fraParametrosGerais.Controls.Add(Me.PanelControl1)
        Me.fraParametrosGerais.Controls.Add(Me.GroupControl2)
        Me.fraParametrosGerais.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraParametrosGerais.Location = New System.Drawing.Point(0, 33)
        Me.fraParametrosGerais.Name = "fraParametrosGerais"
        Me.fraParametrosGerais.Size = New System.Drawing.Size(542, 178)
        Me.fraParametrosGerais.TabIndex = 0
        Me.fraParametrosGerais.Text = "Parâmetros de Conexão API"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtBasic)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 126)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(538, 50)
        Me.GroupControl5.TabIndex = 2
        Me.GroupControl5.Text = "Basic"
        '
        'txtBasic
        '
        Me.txtBasic.EditValue = ""
        Me.txtBasic.Location = New System.Drawing.Point(3, 23)
        Me.txtBasic.Name = "txtBasic"
        Me.txtBasic.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasic.Properties.Appearance.Options.UseFont = True
        Me.txtBasic.Properties.MaxLength = 100
        Me.txtBasic.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtBasic.Size = New System.Drawing.Size(530, 24)
        Me.txtBasic.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.txtUsuario)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(538, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.calEstabelecimento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(395, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(141, 50)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Código Estabelecimento"
        '
        'txtUsuario
        '
        Me.txtUsuario.EditValue = ""
        Me.txtUsuario.Location = New System.Drawing.Point(5, 25)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuario.Properties.Appearance.Options.UseFont = True
        Me.txtUsuario.Properties.MaxLength = 60
        Me.txtUsuario.Size = New System.Drawing.Size(227, 24)
        Me.txtUsuario.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtSenha)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(237, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(158, 50)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Senha"
        '
        'txtSenha
        '
        Me.txtSenha.EditValue = ""
        Me.txtSenha.Location = New System.Drawing.Point(5, 23)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSenha.Properties.Appearance.Options.UseFont = True
        Me.txtSenha.Properties.MaxLength = 60
        Me.txtSenha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Size = New System.Drawing.Size(148, 24)
        Me.txtSenha.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(235, 50)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Usuário"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtDNS)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(538, 50)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "DNS"
        '
        'txtDNS
        '
        Me.txtDNS.Location = New System.Drawing.Point(3, 23)
        Me.txtDNS.Name = "txtDNS"
        Me.txtDNS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDNS.Properties.Appearance.Options.UseFont = True
        Me.txtDNS.Properties.MaxLength = 60
        Me.txtDNS.Size = New System.Drawing.Size(530, 24)
        Me.txtDNS.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RpeparcelamentoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 211)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(542, 329)
        Me.GridControl1.TabIndex = 31
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RpeparcelamentoBindingSource
        '
        Me.RpeparcelamentoBindingSource.DataMember = "rpe_parcelamento"
        Me.RpeparcelamentoBindingSource.DataSource = Me.DsRPE
        '
        'DsRPE
        '
        Me.DsRPE.DataSetName = "dsRPE"
        Me.DsRPE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colok, Me.colqtdparcelas, Me.colparceladoadm})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.EnableMasterViewMode = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 0
        '
        'colok
        '
        Me.colok.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colok.AppearanceCell.Options.UseFont = True
        Me.colok.AppearanceCell.Options.UseTextOptions = True
        Me.colok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colok.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colok.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colok.AppearanceHeader.Options.UseFont = True
        Me.colok.AppearanceHeader.Options.UseTextOptions = True
        Me.colok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colok.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colok.Caption = "Habilitar"
        Me.colok.FieldName = "ok"
        Me.colok.Name = "colok"
        Me.colok.Visible = True
        Me.colok.VisibleIndex = 0
        Me.colok.Width = 102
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
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.OptionsColumn.AllowFocus = False
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 1
        Me.colqtdparcelas.Width = 189
        '
        'colparceladoadm
        '
        Me.colparceladoadm.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparceladoadm.AppearanceCell.Options.UseFont = True
        Me.colparceladoadm.AppearanceCell.Options.UseTextOptions = True
        Me.colparceladoadm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparceladoadm.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparceladoadm.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparceladoadm.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparceladoadm.AppearanceHeader.Options.UseFont = True
        Me.colparceladoadm.AppearanceHeader.Options.UseTextOptions = True
        Me.colparceladoadm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparceladoadm.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparceladoadm.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparceladoadm.Caption = "Parcelado Administradora"
        Me.colparceladoadm.FieldName = "parceladoadm"
        Me.colparceladoadm.Name = "colparceladoadm"
        Me.colparceladoadm.Visible = True
        Me.colparceladoadm.VisibleIndex = 2
        Me.colparceladoadm.Width = 194
        '
        'calEstabelecimento
        '
        Me.calEstabelecimento.Location = New System.Drawing.Point(5, 23)
        Me.calEstabelecimento.Name = "calEstabelecimento"
        Me.calEstabelecimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calEstabelecimento.Properties.Appearance.Options.UseFont = True
        Me.calEstabelecimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calEstabelecimento.Properties.DisplayFormat.FormatString = "n0"
        Me.calEstabelecimento.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calEstabelecimento.Properties.EditFormat.FormatString = "n0"
        Me.calEstabelecimento.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calEstabelecimento.Properties.MaskSettings.Set("mask", "n0")
        Me.calEstabelecimento.Properties.MaxLength = 5
        Me.calEstabelecimento.Size = New System.Drawing.Size(133, 24)
        Me.calEstabelecimento.TabIndex = 0
        '
        'frmLojasCartaoProprio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 615)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.fraParametrosGerais)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.lblLoja)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLojasCartaoProprio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configuração de Cartão Próprio"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.fraParametrosGerais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParametrosGerais.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtBasic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtDNS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RpeparcelamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRPE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calEstabelecimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLoja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraParametrosGerais As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RpeparcelamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRPE As LordaNor.dsRPE
    Friend WithEvents colok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparceladoadm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBasic As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDNS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSenha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents calEstabelecimento As DevExpress.XtraEditors.CalcEdit
End Class
