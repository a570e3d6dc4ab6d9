Partial Class frmMP_PedidoValidarDados
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ButtonImageOptions3 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions4 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions6 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions5 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_PedidoValidarDados))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.fraEndereco = New DevExpress.XtraEditors.GroupControl()
        Me.fraCorreiosF = New DevExpress.XtraEditors.GroupControl()
        Me.lblF2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblF1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCidadeF = New DevExpress.XtraEditors.GroupControl()
        Me.txtfcidade = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfestado = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.spfibge = New DevExpress.XtraEditors.SpinEdit()
        Me.fraBairroF = New DevExpress.XtraEditors.GroupControl()
        Me.txtfbairro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfcomplemento = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfendereco = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfcep = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfnumero = New DevExpress.XtraEditors.TextEdit()
        Me.fraFisica = New DevExpress.XtraEditors.PanelControl()
        Me.fraSexo = New DevExpress.XtraEditors.GroupControl()
        Me.txtfnome = New DevExpress.XtraEditors.TextEdit()
        Me.fraEcivil = New DevExpress.XtraEditors.GroupControl()
        Me.txtfcpf = New DevExpress.XtraEditors.TextEdit()
        Me.fraJuridica = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtfnomej = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIE = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.fraCorreiosE = New DevExpress.XtraEditors.GroupControl()
        Me.lblE2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblE1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraCidadeE = New DevExpress.XtraEditors.GroupControl()
        Me.txtecidade = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txteestado = New DevExpress.XtraEditors.TextEdit()
        Me.fraBairroE = New DevExpress.XtraEditors.GroupControl()
        Me.txtebairro = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.txtecomplemento = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txteendereco = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtecep = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.txtenumero = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.txtenome = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.DsFornecedor = New LordaNor.dsFornecedor()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.opttipofatura = New DevExpress.XtraEditors.RadioGroup()
        Me.lblFull = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ConferenciaitensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMarketplace = New LordaNor.dsMarketplace()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo_descricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colqtde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecoliquido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fraAviso = New DevExpress.XtraEditors.PanelControl()
        Me.lblAviso = New DevExpress.XtraEditors.LabelControl()
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEndereco.SuspendLayout()
        CType(Me.fraCorreiosF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCorreiosF.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.fraCidadeF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCidadeF.SuspendLayout()
        CType(Me.txtfcidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtfestado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.spfibge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraBairroF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBairroF.SuspendLayout()
        CType(Me.txtfbairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.txtfcomplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.txtfendereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtfcep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.txtfnumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFisica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFisica.SuspendLayout()
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSexo.SuspendLayout()
        CType(Me.txtfnome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEcivil.SuspendLayout()
        CType(Me.txtfcpf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraJuridica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraJuridica.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtfnomej.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.fraCorreiosE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCorreiosE.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraCidadeE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCidadeE.SuspendLayout()
        CType(Me.txtecidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txteestado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraBairroE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBairroE.SuspendLayout()
        CType(Me.txtebairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.txtecomplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txteendereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtecep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtenumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtenome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.DsFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.opttipofatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConferenciaitensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAviso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAviso.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraEndereco
        '
        Me.fraEndereco.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEndereco.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraEndereco.AppearanceCaption.Options.UseFont = True
        Me.fraEndereco.AppearanceCaption.Options.UseForeColor = True
        Me.fraEndereco.Controls.Add(Me.fraCorreiosF)
        Me.fraEndereco.Controls.Add(Me.PanelControl7)
        Me.fraEndereco.Controls.Add(Me.GroupControl19)
        Me.fraEndereco.Controls.Add(Me.PanelControl6)
        Me.fraEndereco.Controls.Add(Me.fraFisica)
        Me.fraEndereco.Controls.Add(Me.fraJuridica)
        Me.fraEndereco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEndereco.Location = New System.Drawing.Point(2, 57)
        Me.fraEndereco.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.fraEndereco.Name = "fraEndereco"
        Me.fraEndereco.Size = New System.Drawing.Size(878, 297)
        Me.fraEndereco.TabIndex = 0
        Me.fraEndereco.Text = "Faturamento"
        '
        'fraCorreiosF
        '
        Me.fraCorreiosF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCorreiosF.AppearanceCaption.Options.UseFont = True
        Me.fraCorreiosF.Controls.Add(Me.lblF2)
        Me.fraCorreiosF.Controls.Add(Me.lblF1)
        Me.fraCorreiosF.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Usar", True, ButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCorreiosF.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCorreiosF.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCorreiosF.Location = New System.Drawing.Point(2, 274)
        Me.fraCorreiosF.Name = "fraCorreiosF"
        Me.fraCorreiosF.Size = New System.Drawing.Size(874, 72)
        Me.fraCorreiosF.TabIndex = 3
        Me.fraCorreiosF.Text = "Dados dos Correios"
        '
        'lblF2
        '
        Me.lblF2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblF2.Appearance.Options.UseFont = True
        Me.lblF2.Appearance.Options.UseForeColor = True
        Me.lblF2.Appearance.Options.UseTextOptions = True
        Me.lblF2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblF2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblF2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblF2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblF2.Location = New System.Drawing.Point(2, 42)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblF2.Size = New System.Drawing.Size(870, 20)
        Me.lblF2.TabIndex = 6
        '
        'lblF1
        '
        Me.lblF1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblF1.Appearance.Options.UseFont = True
        Me.lblF1.Appearance.Options.UseForeColor = True
        Me.lblF1.Appearance.Options.UseTextOptions = True
        Me.lblF1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblF1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblF1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblF1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblF1.Location = New System.Drawing.Point(2, 22)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblF1.Size = New System.Drawing.Size(870, 20)
        Me.lblF1.TabIndex = 5
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.fraCidadeF)
        Me.PanelControl7.Controls.Add(Me.GroupControl11)
        Me.PanelControl7.Controls.Add(Me.GroupControl2)
        Me.PanelControl7.Controls.Add(Me.fraBairroF)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 221)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(874, 53)
        Me.PanelControl7.TabIndex = 3
        '
        'fraCidadeF
        '
        Me.fraCidadeF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCidadeF.AppearanceCaption.Options.UseFont = True
        Me.fraCidadeF.Controls.Add(Me.txtfcidade)
        Me.fraCidadeF.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Correios", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCidadeF.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCidadeF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCidadeF.Location = New System.Drawing.Point(342, 2)
        Me.fraCidadeF.Name = "fraCidadeF"
        Me.fraCidadeF.Size = New System.Drawing.Size(331, 49)
        Me.fraCidadeF.TabIndex = 1
        Me.fraCidadeF.Text = "Cidade"
        '
        'txtfcidade
        '
        Me.txtfcidade.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtfcidade.EnterMoveNextControl = True
        Me.txtfcidade.Location = New System.Drawing.Point(2, 25)
        Me.txtfcidade.Name = "txtfcidade"
        Me.txtfcidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcidade.Properties.Appearance.Options.UseFont = True
        Me.txtfcidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfcidade.Properties.MaxLength = 50
        Me.txtfcidade.Size = New System.Drawing.Size(327, 22)
        Me.txtfcidade.TabIndex = 17
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.Controls.Add(Me.txtfestado)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl11.Location = New System.Drawing.Point(673, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(99, 49)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "Estado"
        '
        'txtfestado
        '
        Me.txtfestado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtfestado.EnterMoveNextControl = True
        Me.txtfestado.Location = New System.Drawing.Point(2, 25)
        Me.txtfestado.Name = "txtfestado"
        Me.txtfestado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfestado.Properties.Appearance.Options.UseFont = True
        Me.txtfestado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfestado.Properties.MaxLength = 2
        Me.txtfestado.Size = New System.Drawing.Size(95, 22)
        Me.txtfestado.TabIndex = 18
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.spfibge)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(772, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(100, 49)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Código IBGE"
        '
        'spfibge
        '
        Me.spfibge.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.spfibge.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spfibge.EnterMoveNextControl = True
        Me.spfibge.Location = New System.Drawing.Point(2, 25)
        Me.spfibge.Name = "spfibge"
        Me.spfibge.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spfibge.Properties.Appearance.Options.UseFont = True
        Me.spfibge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spfibge.Properties.DisplayFormat.FormatString = "n0"
        Me.spfibge.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spfibge.Properties.EditFormat.FormatString = "n0"
        Me.spfibge.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spfibge.Properties.Mask.EditMask = "n0"
        Me.spfibge.Properties.MaxLength = 8
        Me.spfibge.Properties.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.spfibge.Size = New System.Drawing.Size(96, 22)
        Me.spfibge.TabIndex = 21
        '
        'fraBairroF
        '
        Me.fraBairroF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBairroF.AppearanceCaption.Options.UseFont = True
        Me.fraBairroF.Controls.Add(Me.txtfbairro)
        Me.fraBairroF.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Correios", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraBairroF.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraBairroF.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraBairroF.Location = New System.Drawing.Point(2, 2)
        Me.fraBairroF.Name = "fraBairroF"
        Me.fraBairroF.Size = New System.Drawing.Size(340, 49)
        Me.fraBairroF.TabIndex = 0
        Me.fraBairroF.Text = "Bairro"
        '
        'txtfbairro
        '
        Me.txtfbairro.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtfbairro.EditValue = ""
        Me.txtfbairro.EnterMoveNextControl = True
        Me.txtfbairro.Location = New System.Drawing.Point(2, 25)
        Me.txtfbairro.Name = "txtfbairro"
        Me.txtfbairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfbairro.Properties.Appearance.Options.UseFont = True
        Me.txtfbairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfbairro.Properties.MaxLength = 50
        Me.txtfbairro.Size = New System.Drawing.Size(336, 22)
        Me.txtfbairro.TabIndex = 15
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.Controls.Add(Me.txtfcomplemento)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl19.Location = New System.Drawing.Point(2, 176)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(874, 45)
        Me.GroupControl19.TabIndex = 2
        Me.GroupControl19.Text = "Complemento"
        '
        'txtfcomplemento
        '
        Me.txtfcomplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfcomplemento.EditValue = ""
        Me.txtfcomplemento.EnterMoveNextControl = True
        Me.txtfcomplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtfcomplemento.Name = "txtfcomplemento"
        Me.txtfcomplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcomplemento.Properties.Appearance.Options.UseFont = True
        Me.txtfcomplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfcomplemento.Properties.MaxLength = 150
        Me.txtfcomplemento.Size = New System.Drawing.Size(870, 22)
        Me.txtfcomplemento.TabIndex = 12
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl1)
        Me.PanelControl6.Controls.Add(Me.GroupControl21)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 127)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(874, 49)
        Me.PanelControl6.TabIndex = 1
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.txtfendereco)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(98, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(575, 45)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Logradouro"
        '
        'txtfendereco
        '
        Me.txtfendereco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfendereco.EditValue = ""
        Me.txtfendereco.EnterMoveNextControl = True
        Me.txtfendereco.Location = New System.Drawing.Point(2, 22)
        Me.txtfendereco.Name = "txtfendereco"
        Me.txtfendereco.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfendereco.Properties.Appearance.Options.UseFont = True
        Me.txtfendereco.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfendereco.Properties.MaxLength = 100
        Me.txtfendereco.Size = New System.Drawing.Size(571, 22)
        Me.txtfendereco.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.txtfcep)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(96, 45)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "CEP"
        '
        'txtfcep
        '
        Me.txtfcep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfcep.EditValue = ""
        Me.txtfcep.EnterMoveNextControl = True
        Me.txtfcep.Location = New System.Drawing.Point(2, 22)
        Me.txtfcep.Name = "txtfcep"
        Me.txtfcep.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcep.Properties.Appearance.Options.UseFont = True
        Me.txtfcep.Properties.Mask.EditMask = "\d\d\d\d\d\-\d\d\d"
        Me.txtfcep.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtfcep.Size = New System.Drawing.Size(92, 22)
        Me.txtfcep.TabIndex = 0
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.txtfnumero)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl21.Location = New System.Drawing.Point(673, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(199, 45)
        Me.GroupControl21.TabIndex = 2
        Me.GroupControl21.Text = "Número"
        '
        'txtfnumero
        '
        Me.txtfnumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfnumero.EditValue = ""
        Me.txtfnumero.EnterMoveNextControl = True
        Me.txtfnumero.Location = New System.Drawing.Point(2, 22)
        Me.txtfnumero.Name = "txtfnumero"
        Me.txtfnumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfnumero.Properties.Appearance.Options.UseFont = True
        Me.txtfnumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfnumero.Properties.MaxLength = 20
        Me.txtfnumero.Size = New System.Drawing.Size(195, 22)
        Me.txtfnumero.TabIndex = 10
        '
        'fraFisica
        '
        Me.fraFisica.Controls.Add(Me.fraSexo)
        Me.fraFisica.Controls.Add(Me.fraEcivil)
        Me.fraFisica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFisica.Location = New System.Drawing.Point(2, 71)
        Me.fraFisica.Name = "fraFisica"
        Me.fraFisica.Size = New System.Drawing.Size(874, 56)
        Me.fraFisica.TabIndex = 0
        '
        'fraSexo
        '
        Me.fraSexo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSexo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraSexo.AppearanceCaption.Options.UseFont = True
        Me.fraSexo.AppearanceCaption.Options.UseForeColor = True
        Me.fraSexo.Controls.Add(Me.txtfnome)
        Me.fraSexo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraSexo.Location = New System.Drawing.Point(2, 2)
        Me.fraSexo.Name = "fraSexo"
        Me.fraSexo.Size = New System.Drawing.Size(671, 52)
        Me.fraSexo.TabIndex = 0
        Me.fraSexo.Text = "Nome"
        '
        'txtfnome
        '
        Me.txtfnome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfnome.EditValue = ""
        Me.txtfnome.EnterMoveNextControl = True
        Me.txtfnome.Location = New System.Drawing.Point(2, 22)
        Me.txtfnome.Name = "txtfnome"
        Me.txtfnome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfnome.Properties.Appearance.Options.UseFont = True
        Me.txtfnome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfnome.Properties.MaxLength = 100
        Me.txtfnome.Size = New System.Drawing.Size(667, 28)
        Me.txtfnome.TabIndex = 9
        '
        'fraEcivil
        '
        Me.fraEcivil.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEcivil.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraEcivil.AppearanceCaption.Options.UseFont = True
        Me.fraEcivil.AppearanceCaption.Options.UseForeColor = True
        Me.fraEcivil.Controls.Add(Me.txtfcpf)
        Me.fraEcivil.Dock = System.Windows.Forms.DockStyle.Right
        Me.fraEcivil.Location = New System.Drawing.Point(673, 2)
        Me.fraEcivil.Name = "fraEcivil"
        Me.fraEcivil.Size = New System.Drawing.Size(199, 52)
        Me.fraEcivil.TabIndex = 1
        Me.fraEcivil.Text = "CPF"
        '
        'txtfcpf
        '
        Me.txtfcpf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfcpf.EditValue = ""
        Me.txtfcpf.EnterMoveNextControl = True
        Me.txtfcpf.Location = New System.Drawing.Point(2, 22)
        Me.txtfcpf.Name = "txtfcpf"
        Me.txtfcpf.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtfcpf.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfcpf.Properties.Appearance.Options.UseBackColor = True
        Me.txtfcpf.Properties.Appearance.Options.UseFont = True
        Me.txtfcpf.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfcpf.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtfcpf.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtfcpf.Properties.MaxLength = 14
        Me.txtfcpf.Size = New System.Drawing.Size(195, 28)
        Me.txtfcpf.TabIndex = 1
        '
        'fraJuridica
        '
        Me.fraJuridica.Controls.Add(Me.GroupControl5)
        Me.fraJuridica.Controls.Add(Me.GroupControl6)
        Me.fraJuridica.Controls.Add(Me.GroupControl9)
        Me.fraJuridica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraJuridica.Location = New System.Drawing.Point(2, 22)
        Me.fraJuridica.Name = "fraJuridica"
        Me.fraJuridica.Size = New System.Drawing.Size(874, 49)
        Me.fraJuridica.TabIndex = 4
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.txtfnomej)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(585, 45)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Razão Social"
        '
        'txtfnomej
        '
        Me.txtfnomej.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtfnomej.EditValue = ""
        Me.txtfnomej.EnterMoveNextControl = True
        Me.txtfnomej.Location = New System.Drawing.Point(2, 22)
        Me.txtfnomej.Name = "txtfnomej"
        Me.txtfnomej.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfnomej.Properties.Appearance.Options.UseFont = True
        Me.txtfnomej.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfnomej.Properties.MaxLength = 100
        Me.txtfnomej.Size = New System.Drawing.Size(581, 22)
        Me.txtfnomej.TabIndex = 9
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.txtCNPJ)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl6.Location = New System.Drawing.Point(587, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(138, 45)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "CNPJ"
        '
        'txtCNPJ
        '
        Me.txtCNPJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCNPJ.EditValue = ""
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(2, 22)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCNPJ.Properties.Appearance.Options.UseFont = True
        Me.txtCNPJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNPJ.Properties.Mask.EditMask = "[A-Z0-9]{2}\.[A-Z0-9]{3}\.[A-Z0-9]{3}/[A-Z0-9]{4}-\d{2}"
        Me.txtCNPJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Size = New System.Drawing.Size(134, 22)
        Me.txtCNPJ.TabIndex = 6
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.txtIE)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl9.Location = New System.Drawing.Point(725, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(147, 45)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Inscrição Estadual"
        '
        'txtIE
        '
        Me.txtIE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIE.EditValue = ""
        Me.txtIE.EnterMoveNextControl = True
        Me.txtIE.Location = New System.Drawing.Point(2, 22)
        Me.txtIE.Name = "txtIE"
        Me.txtIE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIE.Properties.Appearance.Options.UseFont = True
        Me.txtIE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIE.Properties.MaxLength = 20
        Me.txtIE.Size = New System.Drawing.Size(143, 22)
        Me.txtIE.TabIndex = 8
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.fraCorreiosE)
        Me.GroupControl4.Controls.Add(Me.PanelControl1)
        Me.GroupControl4.Controls.Add(Me.GroupControl17)
        Me.GroupControl4.Controls.Add(Me.PanelControl2)
        Me.GroupControl4.Controls.Add(Me.GroupControl8)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 354)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(878, 288)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Envio"
        '
        'fraCorreiosE
        '
        Me.fraCorreiosE.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCorreiosE.AppearanceCaption.Options.UseFont = True
        Me.fraCorreiosE.Controls.Add(Me.lblE2)
        Me.fraCorreiosE.Controls.Add(Me.lblE1)
        Me.fraCorreiosE.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Usar", True, ButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCorreiosE.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCorreiosE.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCorreiosE.Location = New System.Drawing.Point(2, 214)
        Me.fraCorreiosE.Name = "fraCorreiosE"
        Me.fraCorreiosE.Size = New System.Drawing.Size(874, 70)
        Me.fraCorreiosE.TabIndex = 3
        Me.fraCorreiosE.Text = "Dados dos Correios"
        '
        'lblE2
        '
        Me.lblE2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblE2.Appearance.Options.UseFont = True
        Me.lblE2.Appearance.Options.UseForeColor = True
        Me.lblE2.Appearance.Options.UseTextOptions = True
        Me.lblE2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblE2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblE2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblE2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblE2.Location = New System.Drawing.Point(2, 42)
        Me.lblE2.Name = "lblE2"
        Me.lblE2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblE2.Size = New System.Drawing.Size(870, 20)
        Me.lblE2.TabIndex = 6
        '
        'lblE1
        '
        Me.lblE1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblE1.Appearance.Options.UseFont = True
        Me.lblE1.Appearance.Options.UseForeColor = True
        Me.lblE1.Appearance.Options.UseTextOptions = True
        Me.lblE1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblE1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblE1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblE1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblE1.Location = New System.Drawing.Point(2, 22)
        Me.lblE1.Name = "lblE1"
        Me.lblE1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblE1.Size = New System.Drawing.Size(870, 20)
        Me.lblE1.TabIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraCidadeE)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.fraBairroE)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 161)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(874, 53)
        Me.PanelControl1.TabIndex = 3
        '
        'fraCidadeE
        '
        Me.fraCidadeE.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCidadeE.AppearanceCaption.Options.UseFont = True
        Me.fraCidadeE.Controls.Add(Me.txtecidade)
        Me.fraCidadeE.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Correios", True, ButtonImageOptions6, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraCidadeE.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraCidadeE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraCidadeE.Location = New System.Drawing.Point(342, 2)
        Me.fraCidadeE.Name = "fraCidadeE"
        Me.fraCidadeE.Size = New System.Drawing.Size(331, 49)
        Me.fraCidadeE.TabIndex = 1
        Me.fraCidadeE.Text = "Cidade"
        '
        'txtecidade
        '
        Me.txtecidade.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtecidade.EnterMoveNextControl = True
        Me.txtecidade.Location = New System.Drawing.Point(2, 25)
        Me.txtecidade.Name = "txtecidade"
        Me.txtecidade.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtecidade.Properties.Appearance.Options.UseFont = True
        Me.txtecidade.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtecidade.Properties.MaxLength = 50
        Me.txtecidade.Size = New System.Drawing.Size(327, 22)
        Me.txtecidade.TabIndex = 17
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.txteestado)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl7.Location = New System.Drawing.Point(673, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(199, 49)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Estado"
        '
        'txteestado
        '
        Me.txteestado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txteestado.EnterMoveNextControl = True
        Me.txteestado.Location = New System.Drawing.Point(2, 25)
        Me.txteestado.Name = "txteestado"
        Me.txteestado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteestado.Properties.Appearance.Options.UseFont = True
        Me.txteestado.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txteestado.Properties.MaxLength = 2
        Me.txteestado.Size = New System.Drawing.Size(195, 22)
        Me.txteestado.TabIndex = 18
        '
        'fraBairroE
        '
        Me.fraBairroE.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBairroE.AppearanceCaption.Options.UseFont = True
        Me.fraBairroE.Controls.Add(Me.txtebairro)
        Me.fraBairroE.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Correios", True, ButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraBairroE.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraBairroE.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraBairroE.Location = New System.Drawing.Point(2, 2)
        Me.fraBairroE.Name = "fraBairroE"
        Me.fraBairroE.Size = New System.Drawing.Size(340, 49)
        Me.fraBairroE.TabIndex = 0
        Me.fraBairroE.Text = "Bairro"
        '
        'txtebairro
        '
        Me.txtebairro.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtebairro.EditValue = ""
        Me.txtebairro.EnterMoveNextControl = True
        Me.txtebairro.Location = New System.Drawing.Point(2, 25)
        Me.txtebairro.Name = "txtebairro"
        Me.txtebairro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtebairro.Properties.Appearance.Options.UseFont = True
        Me.txtebairro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtebairro.Properties.MaxLength = 50
        Me.txtebairro.Size = New System.Drawing.Size(336, 22)
        Me.txtebairro.TabIndex = 15
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.Controls.Add(Me.txtecomplemento)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl17.Location = New System.Drawing.Point(2, 116)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(874, 45)
        Me.GroupControl17.TabIndex = 2
        Me.GroupControl17.Text = "Complemento"
        '
        'txtecomplemento
        '
        Me.txtecomplemento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtecomplemento.EditValue = ""
        Me.txtecomplemento.EnterMoveNextControl = True
        Me.txtecomplemento.Location = New System.Drawing.Point(2, 22)
        Me.txtecomplemento.Name = "txtecomplemento"
        Me.txtecomplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtecomplemento.Properties.Appearance.Options.UseFont = True
        Me.txtecomplemento.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtecomplemento.Properties.MaxLength = 150
        Me.txtecomplemento.Size = New System.Drawing.Size(870, 22)
        Me.txtecomplemento.TabIndex = 12
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Controls.Add(Me.GroupControl14)
        Me.PanelControl2.Controls.Add(Me.GroupControl15)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 67)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(874, 49)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.Controls.Add(Me.txteendereco)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Location = New System.Drawing.Point(98, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(575, 45)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "Logradouro"
        '
        'txteendereco
        '
        Me.txteendereco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txteendereco.EditValue = ""
        Me.txteendereco.EnterMoveNextControl = True
        Me.txteendereco.Location = New System.Drawing.Point(2, 22)
        Me.txteendereco.Name = "txteendereco"
        Me.txteendereco.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteendereco.Properties.Appearance.Options.UseFont = True
        Me.txteendereco.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txteendereco.Properties.MaxLength = 100
        Me.txteendereco.Size = New System.Drawing.Size(571, 22)
        Me.txteendereco.TabIndex = 8
        '
        'GroupControl14
        '
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.Controls.Add(Me.txtecep)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(96, 45)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "CEP"
        '
        'txtecep
        '
        Me.txtecep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtecep.EditValue = ""
        Me.txtecep.EnterMoveNextControl = True
        Me.txtecep.Location = New System.Drawing.Point(2, 22)
        Me.txtecep.Name = "txtecep"
        Me.txtecep.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtecep.Properties.Appearance.Options.UseFont = True
        Me.txtecep.Properties.Mask.EditMask = "\d\d\d\d\d\-\d\d\d"
        Me.txtecep.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtecep.Size = New System.Drawing.Size(92, 22)
        Me.txtecep.TabIndex = 0
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.Controls.Add(Me.txtenumero)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl15.Location = New System.Drawing.Point(673, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(199, 45)
        Me.GroupControl15.TabIndex = 2
        Me.GroupControl15.Text = "Número"
        '
        'txtenumero
        '
        Me.txtenumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtenumero.EditValue = ""
        Me.txtenumero.EnterMoveNextControl = True
        Me.txtenumero.Location = New System.Drawing.Point(2, 22)
        Me.txtenumero.Name = "txtenumero"
        Me.txtenumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtenumero.Properties.Appearance.Options.UseFont = True
        Me.txtenumero.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtenumero.Properties.MaxLength = 20
        Me.txtenumero.Size = New System.Drawing.Size(195, 22)
        Me.txtenumero.TabIndex = 10
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.txtenome)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(874, 45)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Nome"
        '
        'txtenome
        '
        Me.txtenome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtenome.EditValue = ""
        Me.txtenome.EnterMoveNextControl = True
        Me.txtenome.Location = New System.Drawing.Point(2, 22)
        Me.txtenome.Name = "txtenome"
        Me.txtenome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtenome.Properties.Appearance.Options.UseFont = True
        Me.txtenome.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtenome.Properties.MaxLength = 100
        Me.txtenome.Size = New System.Drawing.Size(870, 22)
        Me.txtenome.TabIndex = 8
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 675)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(884, 69)
        Me.PanelControl3.TabIndex = 2
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(817, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(65, 65)
        Me.cmdCancela.TabIndex = 1
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 65)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'DsFornecedor
        '
        Me.DsFornecedor.DataSetName = "dsFornecedor"
        Me.DsFornecedor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.opttipofatura)
        Me.GroupControl3.Controls.Add(Me.lblFull)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(878, 55)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Tipo de Faturamento"
        '
        'opttipofatura
        '
        Me.opttipofatura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.opttipofatura.Location = New System.Drawing.Point(181, 22)
        Me.opttipofatura.Name = "opttipofatura"
        Me.opttipofatura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opttipofatura.Properties.Appearance.Options.UseFont = True
        Me.opttipofatura.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Emissão de NF-e"), New DevExpress.XtraEditors.Controls.RadioGroupItem("D", "Declaração de Conteúdo")})
        Me.opttipofatura.Size = New System.Drawing.Size(695, 31)
        Me.opttipofatura.TabIndex = 5
        '
        'lblFull
        '
        Me.lblFull.Appearance.BackColor = System.Drawing.Color.Gold
        Me.lblFull.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFull.Appearance.Options.UseBackColor = True
        Me.lblFull.Appearance.Options.UseFont = True
        Me.lblFull.Appearance.Options.UseTextOptions = True
        Me.lblFull.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFull.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFull.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFull.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFull.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblFull.Location = New System.Drawing.Point(2, 22)
        Me.lblFull.Name = "lblFull"
        Me.lblFull.Size = New System.Drawing.Size(179, 31)
        Me.lblFull.TabIndex = 6
        Me.lblFull.Text = "FulFillment"
        Me.lblFull.Visible = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl4)
        Me.PanelControl4.Controls.Add(Me.fraEndereco)
        Me.PanelControl4.Controls.Add(Me.GroupControl3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(882, 649)
        Me.PanelControl4.TabIndex = 4
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(884, 675)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(882, 649)
        Me.XtraTabPage1.Text = "Dados Gerais"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.fraAviso)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(882, 649)
        Me.XtraTabPage2.Text = "Verificação de Itens"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ConferenciaitensBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl2.Location = New System.Drawing.Point(0, 46)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(882, 603)
        Me.GridControl2.TabIndex = 44
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ConferenciaitensBindingSource
        '
        Me.ConferenciaitensBindingSource.DataMember = "conferencia_itens"
        Me.ConferenciaitensBindingSource.DataSource = Me.DsMarketplace
        '
        'DsMarketplace
        '
        Me.DsMarketplace.DataSetName = "dsMarketplace"
        Me.DsMarketplace.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView2.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView2.ColumnPanelRowHeight = 40
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.colmodelo_descricao, Me.colqtde, Me.colprecoliquido, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupRowHeight = 27
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowRowSizing = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn4.Caption = "SKU"
        Me.GridColumn4.FieldName = "sku"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 107
        '
        'colmodelo_descricao
        '
        Me.colmodelo_descricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceCell.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceCell.Options.UseTextOptions = True
        Me.colmodelo_descricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo_descricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo_descricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmodelo_descricao.AppearanceHeader.Options.UseFont = True
        Me.colmodelo_descricao.AppearanceHeader.Options.UseTextOptions = True
        Me.colmodelo_descricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmodelo_descricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmodelo_descricao.Caption = "Descrição"
        Me.colmodelo_descricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colmodelo_descricao.FieldName = "descricao"
        Me.colmodelo_descricao.Name = "colmodelo_descricao"
        Me.colmodelo_descricao.OptionsColumn.AllowEdit = False
        Me.colmodelo_descricao.OptionsColumn.AllowFocus = False
        Me.colmodelo_descricao.OptionsFilter.AllowAutoFilter = False
        Me.colmodelo_descricao.OptionsFilter.AllowFilter = False
        Me.colmodelo_descricao.Visible = True
        Me.colmodelo_descricao.VisibleIndex = 1
        Me.colmodelo_descricao.Width = 365
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colqtde
        '
        Me.colqtde.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceCell.Options.UseFont = True
        Me.colqtde.AppearanceCell.Options.UseTextOptions = True
        Me.colqtde.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtde.AppearanceHeader.Options.UseFont = True
        Me.colqtde.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtde.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colqtde.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtde.Caption = "Preço no Pedido"
        Me.colqtde.DisplayFormat.FormatString = "n2"
        Me.colqtde.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqtde.FieldName = "precovendido"
        Me.colqtde.Name = "colqtde"
        Me.colqtde.OptionsColumn.AllowEdit = False
        Me.colqtde.OptionsColumn.AllowFocus = False
        Me.colqtde.OptionsFilter.AllowAutoFilter = False
        Me.colqtde.OptionsFilter.AllowFilter = False
        Me.colqtde.Visible = True
        Me.colqtde.VisibleIndex = 2
        Me.colqtde.Width = 79
        '
        'colprecoliquido
        '
        Me.colprecoliquido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceCell.Options.UseFont = True
        Me.colprecoliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colprecoliquido.AppearanceHeader.Options.UseFont = True
        Me.colprecoliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colprecoliquido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprecoliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprecoliquido.Caption = "Preço Marketplace"
        Me.colprecoliquido.DisplayFormat.FormatString = "n2"
        Me.colprecoliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecoliquido.FieldName = "preco"
        Me.colprecoliquido.Name = "colprecoliquido"
        Me.colprecoliquido.OptionsColumn.AllowEdit = False
        Me.colprecoliquido.OptionsColumn.AllowFocus = False
        Me.colprecoliquido.OptionsFilter.AllowAutoFilter = False
        Me.colprecoliquido.OptionsFilter.AllowFilter = False
        Me.colprecoliquido.Visible = True
        Me.colprecoliquido.VisibleIndex = 3
        Me.colprecoliquido.Width = 88
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Preço Especial"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "precoesp"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 80
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Preço de Custo"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "precocusto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 65
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "% de Divergência"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "divergencia"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 76
        '
        'fraAviso
        '
        Me.fraAviso.Appearance.BackColor = System.Drawing.Color.Navy
        Me.fraAviso.Appearance.Options.UseBackColor = True
        Me.fraAviso.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fraAviso.Controls.Add(Me.lblAviso)
        Me.fraAviso.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAviso.Location = New System.Drawing.Point(0, 0)
        Me.fraAviso.Name = "fraAviso"
        Me.fraAviso.Size = New System.Drawing.Size(882, 46)
        Me.fraAviso.TabIndex = 45
        '
        'lblAviso
        '
        Me.lblAviso.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblAviso.Appearance.Options.UseFont = True
        Me.lblAviso.Appearance.Options.UseForeColor = True
        Me.lblAviso.Appearance.Options.UseTextOptions = True
        Me.lblAviso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAviso.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblAviso.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAviso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAviso.Location = New System.Drawing.Point(0, 0)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(882, 46)
        Me.lblAviso.TabIndex = 0
        Me.lblAviso.Text = "Preços de acordo com o configurado"
        '
        'frmMP_PedidoValidarDados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 744)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_PedidoValidarDados"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Validar dados Faturamento/Envio - Verificação de Itens"
        CType(Me.fraEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndereco.ResumeLayout(False)
        CType(Me.fraCorreiosF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCorreiosF.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.fraCidadeF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCidadeF.ResumeLayout(False)
        CType(Me.txtfcidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtfestado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.spfibge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBairroF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBairroF.ResumeLayout(False)
        CType(Me.txtfbairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.txtfcomplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.txtfendereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtfcep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.txtfnumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFisica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFisica.ResumeLayout(False)
        CType(Me.fraSexo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSexo.ResumeLayout(False)
        CType(Me.txtfnome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEcivil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEcivil.ResumeLayout(False)
        CType(Me.txtfcpf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraJuridica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraJuridica.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtfnomej.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtIE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.fraCorreiosE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCorreiosE.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraCidadeE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCidadeE.ResumeLayout(False)
        CType(Me.txtecidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txteestado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBairroE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBairroE.ResumeLayout(False)
        CType(Me.txtebairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.txtecomplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txteendereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtecep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtenumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtenome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.DsFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.opttipofatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConferenciaitensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMarketplace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAviso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAviso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
