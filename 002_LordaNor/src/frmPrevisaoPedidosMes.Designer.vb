<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrevisaoPedidosMes
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrevisaoPedidosMes))
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.optZerados = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.optData = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.optCalculo = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdComprador = New DevExpress.XtraEditors.LookUpEdit()
        Me.CompradorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.optComprador = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtEntregaFinal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtEntregaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navPrincipal = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navPedido = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFornecedor = New DevExpress.XtraNavBar.NavBarItem()
        Me.navImprimir = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.fraLayout = New DevExpress.XtraEditors.GroupControl()
        Me.cmdExcluirLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalvarLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PrevisaopedidomesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFinanceito = New LordaNor.dsFinanceito()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colmes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpedido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprazo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DsCompra = New LordaNor.dsCompra()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbLoja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.optLoja = New DevExpress.XtraEditors.RadioGroup()
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarGroupControlContainer1 = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.optZerados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.optData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.optCalculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmdComprador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompradorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optComprador.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtEntregaFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEntregaFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEntregaInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEntregaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraLayout.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrevisaopedidomesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavBarControl2.SuspendLayout()
        Me.NavBarGroupControlContainer1.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        Me.SuspendLayout()
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton5.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(142, 2)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(60, 60)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Filtrar"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.optZerados)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 433)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(204, 95)
        Me.GroupControl5.TabIndex = 8
        Me.GroupControl5.Text = "Exibir"
        '
        'optZerados
        '
        Me.optZerados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optZerados.Location = New System.Drawing.Point(2, 22)
        Me.optZerados.Name = "optZerados"
        Me.optZerados.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Exibe Valores Zerados"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Não Exibe Valores Zerados")})
        Me.optZerados.Size = New System.Drawing.Size(200, 71)
        Me.optZerados.TabIndex = 7
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.optData)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 338)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(204, 95)
        Me.GroupControl4.TabIndex = 7
        Me.GroupControl4.Text = "Data de Entrega"
        '
        'optData
        '
        Me.optData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optData.Location = New System.Drawing.Point(2, 22)
        Me.optData.Name = "optData"
        Me.optData.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Seguir Previsão do Pedido"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "A partir de Hoje para Pendentes")})
        Me.optData.Size = New System.Drawing.Size(200, 71)
        Me.optData.TabIndex = 7
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.optCalculo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 243)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(204, 95)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "Cálculo de Valores"
        '
        'optCalculo
        '
        Me.optCalculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optCalculo.Location = New System.Drawing.Point(2, 22)
        Me.optCalculo.Name = "optCalculo"
        Me.optCalculo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Apenas Saldo a Receber"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Todo Pedido")})
        Me.optCalculo.Size = New System.Drawing.Size(200, 71)
        Me.optCalculo.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmdComprador)
        Me.GroupControl1.Controls.Add(Me.optComprador)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 69)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(204, 87)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Comprador"
        '
        'cmdComprador
        '
        Me.cmdComprador.EnterMoveNextControl = True
        Me.cmdComprador.Location = New System.Drawing.Point(6, 58)
        Me.cmdComprador.Name = "cmdComprador"
        Me.cmdComprador.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComprador.Properties.Appearance.Options.UseFont = True
        Me.cmdComprador.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComprador.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmdComprador.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmdComprador.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Comprador", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.cmdComprador.Properties.DataSource = Me.CompradorBindingSource
        Me.cmdComprador.Properties.DisplayMember = "descricao"
        Me.cmdComprador.Properties.DropDownRows = 12
        Me.cmdComprador.Properties.NullText = ""
        Me.cmdComprador.Properties.ValueMember = "codigo"
        Me.cmdComprador.Size = New System.Drawing.Size(193, 24)
        Me.cmdComprador.TabIndex = 28
        '
        'CompradorBindingSource
        '
        Me.CompradorBindingSource.DataMember = "comprador"
        '
        'optComprador
        '
        Me.optComprador.Dock = System.Windows.Forms.DockStyle.Top
        Me.optComprador.Location = New System.Drawing.Point(2, 22)
        Me.optComprador.Name = "optComprador"
        Me.optComprador.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todos")})
        Me.optComprador.Size = New System.Drawing.Size(200, 32)
        Me.optComprador.TabIndex = 7
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.dtEntregaFinal)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.dtEntregaInicio)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(204, 67)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Previsão de Entrega"
        '
        'dtEntregaFinal
        '
        Me.dtEntregaFinal.EditValue = Nothing
        Me.dtEntregaFinal.Location = New System.Drawing.Point(104, 38)
        Me.dtEntregaFinal.Name = "dtEntregaFinal"
        Me.dtEntregaFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEntregaFinal.Properties.Appearance.Options.UseFont = True
        Me.dtEntregaFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEntregaFinal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEntregaFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtEntregaFinal.Size = New System.Drawing.Size(95, 24)
        Me.dtEntregaFinal.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(104, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(27, 11)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "ATÉ:"
        '
        'dtEntregaInicio
        '
        Me.dtEntregaInicio.EditValue = Nothing
        Me.dtEntregaInicio.Location = New System.Drawing.Point(6, 38)
        Me.dtEntregaInicio.Name = "dtEntregaInicio"
        Me.dtEntregaInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtEntregaInicio.Properties.Appearance.Options.UseFont = True
        Me.dtEntregaInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEntregaInicio.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtEntregaInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtEntregaInicio.Size = New System.Drawing.Size(95, 24)
        Me.dtEntregaInicio.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(6, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl2.Size = New System.Drawing.Size(21, 11)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "DE:"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.NavBarControl1)
        Me.PanelControl3.Controls.Add(Me.fraLayout)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 670)
        Me.PanelControl3.TabIndex = 15
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navPrincipal
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navPrincipal})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSair, Me.navPedido, Me.navImprimir, Me.navFornecedor})
        Me.NavBarControl1.Location = New System.Drawing.Point(2, 2)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 121
        Me.NavBarControl1.Size = New System.Drawing.Size(121, 592)
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2013 Light Gray")
        '
        'navPrincipal
        '
        Me.navPrincipal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.Appearance.Options.UseFont = True
        Me.navPrincipal.Appearance.Options.UseTextOptions = True
        Me.navPrincipal.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPrincipal.Caption = "Home"
        Me.navPrincipal.Expanded = True
        Me.navPrincipal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navPedido), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFornecedor), New DevExpress.XtraNavBar.NavBarItemLink(Me.navImprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSair)})
        Me.navPrincipal.Name = "navPrincipal"
        '
        'navPedido
        '
        Me.navPedido.Appearance.Options.UseTextOptions = True
        Me.navPedido.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navPedido.Caption = "Entrar no Pedido"
        Me.navPedido.ImageOptions.SvgImage = CType(resources.GetObject("navPedido.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navPedido.Name = "navPedido"
        Me.navPedido.Tag = "300130010"
        '
        'navFornecedor
        '
        Me.navFornecedor.Appearance.Options.UseTextOptions = True
        Me.navFornecedor.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navFornecedor.Caption = "Cadastro do Fornecedor"
        Me.navFornecedor.ImageOptions.SvgImage = CType(resources.GetObject("navFornecedor.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navFornecedor.Name = "navFornecedor"
        Me.navFornecedor.Tag = "300130020"
        '
        'navImprimir
        '
        Me.navImprimir.Appearance.Options.UseTextOptions = True
        Me.navImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navImprimir.Caption = "Imprimir Exportar"
        Me.navImprimir.ImageOptions.SvgImage = CType(resources.GetObject("navImprimir.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navImprimir.Name = "navImprimir"
        Me.navImprimir.Tag = "300130030"
        '
        'navSair
        '
        Me.navSair.Appearance.Options.UseTextOptions = True
        Me.navSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.navSair.Caption = "Sair"
        Me.navSair.ImageOptions.SvgImage = CType(resources.GetObject("navSair.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.navSair.Name = "navSair"
        '
        'fraLayout
        '
        Me.fraLayout.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLayout.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraLayout.AppearanceCaption.Options.UseFont = True
        Me.fraLayout.AppearanceCaption.Options.UseForeColor = True
        Me.fraLayout.Controls.Add(Me.cmdExcluirLayout)
        Me.fraLayout.Controls.Add(Me.cmdSalvarLayout)
        Me.fraLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraLayout.Location = New System.Drawing.Point(2, 594)
        Me.fraLayout.Name = "fraLayout"
        Me.fraLayout.Size = New System.Drawing.Size(121, 74)
        Me.fraLayout.TabIndex = 9
        Me.fraLayout.Text = "Layout"
        '
        'cmdExcluirLayout
        '
        Me.cmdExcluirLayout.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExcluirLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdExcluirLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdExcluirLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdExcluirLayout.Location = New System.Drawing.Point(61, 22)
        Me.cmdExcluirLayout.Name = "cmdExcluirLayout"
        Me.cmdExcluirLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdExcluirLayout.TabIndex = 1
        '
        'cmdSalvarLayout
        '
        Me.cmdSalvarLayout.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdSalvarLayout.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdSalvarLayout.ImageOptions.SvgImage = CType(resources.GetObject("cmdSalvarLayout.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdSalvarLayout.Location = New System.Drawing.Point(2, 22)
        Me.cmdSalvarLayout.Name = "cmdSalvarLayout"
        Me.cmdSalvarLayout.Size = New System.Drawing.Size(58, 50)
        Me.cmdSalvarLayout.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PrevisaopedidomesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(333, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(665, 670)
        Me.GridControl1.TabIndex = 16
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PrevisaopedidomesBindingSource
        '
        Me.PrevisaopedidomesBindingSource.DataMember = "previsao_pedido_mes"
        Me.PrevisaopedidomesBindingSource.DataSource = Me.DsFinanceito
        '
        'DsFinanceito
        '
        Me.DsFinanceito.DataSetName = "dsFinanceito"
        Me.DsFinanceito.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.FooterPanel.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.ColumnPanelRowHeight = 28
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmes, Me.colpedido, Me.colmarca, Me.colprazo, Me.colmes01, Me.colmes02, Me.colmes03, Me.colmes04, Me.colmes05, Me.colmes06, Me.colmes07, Me.colmes08, Me.colmes09, Me.colmes10, Me.colmes11, Me.colmes12, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qtde", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "recebido", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "saldo", Nothing, "{0:n0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparcela", Nothing, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "vlparcela", Nothing, "{0:n2}")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colmes
        '
        Me.colmes.AppearanceCell.Options.UseTextOptions = True
        Me.colmes.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes.Caption = "Mês"
        Me.colmes.FieldName = "mes"
        Me.colmes.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes.Name = "colmes"
        Me.colmes.OptionsColumn.AllowEdit = False
        Me.colmes.OptionsColumn.AllowFocus = False
        Me.colmes.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.colmes.Visible = True
        Me.colmes.VisibleIndex = 0
        Me.colmes.Width = 49
        '
        'colpedido
        '
        Me.colpedido.AppearanceCell.Options.UseTextOptions = True
        Me.colpedido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpedido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedido.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedido.AppearanceHeader.Options.UseTextOptions = True
        Me.colpedido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpedido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colpedido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpedido.Caption = "Pedido"
        Me.colpedido.FieldName = "pedido"
        Me.colpedido.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colpedido.Name = "colpedido"
        Me.colpedido.OptionsColumn.AllowEdit = False
        Me.colpedido.OptionsColumn.AllowFocus = False
        Me.colpedido.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpedido.Visible = True
        Me.colpedido.VisibleIndex = 1
        Me.colpedido.Width = 36
        '
        'colmarca
        '
        Me.colmarca.AppearanceCell.Options.UseTextOptions = True
        Me.colmarca.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.AppearanceHeader.Options.UseTextOptions = True
        Me.colmarca.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmarca.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.OptionsColumn.AllowFocus = False
        Me.colmarca.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 2
        Me.colmarca.Width = 47
        '
        'colprazo
        '
        Me.colprazo.AppearanceCell.Options.UseTextOptions = True
        Me.colprazo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprazo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprazo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprazo.AppearanceHeader.Options.UseTextOptions = True
        Me.colprazo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprazo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprazo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprazo.Caption = "Prazo"
        Me.colprazo.FieldName = "prazo"
        Me.colprazo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colprazo.Name = "colprazo"
        Me.colprazo.OptionsColumn.AllowEdit = False
        Me.colprazo.OptionsColumn.AllowFocus = False
        Me.colprazo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprazo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "prazo", "{0}")})
        Me.colprazo.Visible = True
        Me.colprazo.VisibleIndex = 3
        Me.colprazo.Width = 80
        '
        'colmes01
        '
        Me.colmes01.AppearanceCell.Options.UseTextOptions = True
        Me.colmes01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes01.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes01.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes01.AppearanceHeader.Options.UseFont = True
        Me.colmes01.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes01.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes01.DisplayFormat.FormatString = "n0"
        Me.colmes01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes01.FieldName = "mes01"
        Me.colmes01.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes01.Name = "colmes01"
        Me.colmes01.OptionsColumn.AllowEdit = False
        Me.colmes01.OptionsColumn.AllowFocus = False
        Me.colmes01.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes01.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes01", "{0:n0}")})
        Me.colmes01.Visible = True
        Me.colmes01.VisibleIndex = 4
        Me.colmes01.Width = 44
        '
        'colmes02
        '
        Me.colmes02.AppearanceCell.Options.UseTextOptions = True
        Me.colmes02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes02.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes02.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes02.AppearanceHeader.Options.UseFont = True
        Me.colmes02.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes02.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes02.DisplayFormat.FormatString = "n0"
        Me.colmes02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes02.FieldName = "mes02"
        Me.colmes02.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes02.Name = "colmes02"
        Me.colmes02.OptionsColumn.AllowEdit = False
        Me.colmes02.OptionsColumn.AllowFocus = False
        Me.colmes02.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes02.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes02", "{0:n0}")})
        Me.colmes02.Visible = True
        Me.colmes02.VisibleIndex = 5
        Me.colmes02.Width = 44
        '
        'colmes03
        '
        Me.colmes03.AppearanceCell.Options.UseTextOptions = True
        Me.colmes03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes03.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes03.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes03.AppearanceHeader.Options.UseFont = True
        Me.colmes03.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes03.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes03.DisplayFormat.FormatString = "n0"
        Me.colmes03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes03.FieldName = "mes03"
        Me.colmes03.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes03.Name = "colmes03"
        Me.colmes03.OptionsColumn.AllowEdit = False
        Me.colmes03.OptionsColumn.AllowFocus = False
        Me.colmes03.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes03.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes03", "{0:n0}")})
        Me.colmes03.Visible = True
        Me.colmes03.VisibleIndex = 6
        Me.colmes03.Width = 44
        '
        'colmes04
        '
        Me.colmes04.AppearanceCell.Options.UseTextOptions = True
        Me.colmes04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes04.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes04.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes04.AppearanceHeader.Options.UseFont = True
        Me.colmes04.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes04.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes04.DisplayFormat.FormatString = "n0"
        Me.colmes04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes04.FieldName = "mes04"
        Me.colmes04.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes04.Name = "colmes04"
        Me.colmes04.OptionsColumn.AllowEdit = False
        Me.colmes04.OptionsColumn.AllowFocus = False
        Me.colmes04.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes04.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes04", "{0:n0}")})
        Me.colmes04.Visible = True
        Me.colmes04.VisibleIndex = 7
        Me.colmes04.Width = 44
        '
        'colmes05
        '
        Me.colmes05.AppearanceCell.Options.UseTextOptions = True
        Me.colmes05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes05.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes05.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes05.AppearanceHeader.Options.UseFont = True
        Me.colmes05.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes05.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes05.DisplayFormat.FormatString = "n0"
        Me.colmes05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes05.FieldName = "mes05"
        Me.colmes05.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes05.Name = "colmes05"
        Me.colmes05.OptionsColumn.AllowEdit = False
        Me.colmes05.OptionsColumn.AllowFocus = False
        Me.colmes05.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes05.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes05", "{0:n0}")})
        Me.colmes05.Visible = True
        Me.colmes05.VisibleIndex = 8
        Me.colmes05.Width = 44
        '
        'colmes06
        '
        Me.colmes06.AppearanceCell.Options.UseTextOptions = True
        Me.colmes06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes06.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes06.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes06.AppearanceHeader.Options.UseFont = True
        Me.colmes06.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes06.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes06.DisplayFormat.FormatString = "n0"
        Me.colmes06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes06.FieldName = "mes06"
        Me.colmes06.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes06.Name = "colmes06"
        Me.colmes06.OptionsColumn.AllowEdit = False
        Me.colmes06.OptionsColumn.AllowFocus = False
        Me.colmes06.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes06.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes06", "{0:n0}")})
        Me.colmes06.Visible = True
        Me.colmes06.VisibleIndex = 9
        Me.colmes06.Width = 44
        '
        'colmes07
        '
        Me.colmes07.AppearanceCell.Options.UseTextOptions = True
        Me.colmes07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes07.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes07.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes07.AppearanceHeader.Options.UseFont = True
        Me.colmes07.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes07.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes07.DisplayFormat.FormatString = "n0"
        Me.colmes07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes07.FieldName = "mes07"
        Me.colmes07.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes07.Name = "colmes07"
        Me.colmes07.OptionsColumn.AllowEdit = False
        Me.colmes07.OptionsColumn.AllowFocus = False
        Me.colmes07.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes07.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes07", "{0:n0}")})
        Me.colmes07.Visible = True
        Me.colmes07.VisibleIndex = 10
        Me.colmes07.Width = 44
        '
        'colmes08
        '
        Me.colmes08.AppearanceCell.Options.UseTextOptions = True
        Me.colmes08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes08.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes08.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes08.AppearanceHeader.Options.UseFont = True
        Me.colmes08.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes08.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes08.DisplayFormat.FormatString = "n0"
        Me.colmes08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes08.FieldName = "mes08"
        Me.colmes08.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes08.Name = "colmes08"
        Me.colmes08.OptionsColumn.AllowEdit = False
        Me.colmes08.OptionsColumn.AllowFocus = False
        Me.colmes08.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes08.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes08", "{0:n0}")})
        Me.colmes08.Visible = True
        Me.colmes08.VisibleIndex = 11
        Me.colmes08.Width = 44
        '
        'colmes09
        '
        Me.colmes09.AppearanceCell.Options.UseTextOptions = True
        Me.colmes09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes09.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes09.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes09.AppearanceHeader.Options.UseFont = True
        Me.colmes09.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes09.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes09.DisplayFormat.FormatString = "n0"
        Me.colmes09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes09.FieldName = "mes09"
        Me.colmes09.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes09.Name = "colmes09"
        Me.colmes09.OptionsColumn.AllowEdit = False
        Me.colmes09.OptionsColumn.AllowFocus = False
        Me.colmes09.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes09.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes09", "{0:n0}")})
        Me.colmes09.Visible = True
        Me.colmes09.VisibleIndex = 12
        Me.colmes09.Width = 44
        '
        'colmes10
        '
        Me.colmes10.AppearanceCell.Options.UseTextOptions = True
        Me.colmes10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes10.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes10.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes10.AppearanceHeader.Options.UseFont = True
        Me.colmes10.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes10.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes10.DisplayFormat.FormatString = "n0"
        Me.colmes10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes10.FieldName = "mes10"
        Me.colmes10.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes10.Name = "colmes10"
        Me.colmes10.OptionsColumn.AllowEdit = False
        Me.colmes10.OptionsColumn.AllowFocus = False
        Me.colmes10.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes10", "{0:n0}")})
        Me.colmes10.Visible = True
        Me.colmes10.VisibleIndex = 13
        Me.colmes10.Width = 44
        '
        'colmes11
        '
        Me.colmes11.AppearanceCell.Options.UseTextOptions = True
        Me.colmes11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes11.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes11.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes11.AppearanceHeader.Options.UseFont = True
        Me.colmes11.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes11.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes11.DisplayFormat.FormatString = "n0"
        Me.colmes11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes11.FieldName = "mes11"
        Me.colmes11.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes11.Name = "colmes11"
        Me.colmes11.OptionsColumn.AllowEdit = False
        Me.colmes11.OptionsColumn.AllowFocus = False
        Me.colmes11.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes11", "{0:n0}")})
        Me.colmes11.Visible = True
        Me.colmes11.VisibleIndex = 14
        Me.colmes11.Width = 44
        '
        'colmes12
        '
        Me.colmes12.AppearanceCell.Options.UseTextOptions = True
        Me.colmes12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes12.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes12.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmes12.AppearanceHeader.Options.UseFont = True
        Me.colmes12.AppearanceHeader.Options.UseTextOptions = True
        Me.colmes12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmes12.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colmes12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmes12.DisplayFormat.FormatString = "n0"
        Me.colmes12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmes12.FieldName = "mes12"
        Me.colmes12.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colmes12.Name = "colmes12"
        Me.colmes12.OptionsColumn.AllowEdit = False
        Me.colmes12.OptionsColumn.AllowFocus = False
        Me.colmes12.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmes12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mes12", "{0:n0}")})
        Me.colmes12.Visible = True
        Me.colmes12.VisibleIndex = 15
        Me.colmes12.Width = 43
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
        Me.GridColumn1.Caption = "Total"
        Me.GridColumn1.DisplayFormat.FormatString = "n0"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "total"
        Me.GridColumn1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "total", "{0:n0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 16
        Me.GridColumn1.Width = 102
        '
        'DsCompra
        '
        Me.DsCompra.DataSetName = "dsCompra"
        Me.DsCompra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.cmbLoja)
        Me.GroupControl6.Controls.Add(Me.optLoja)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(2, 156)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(204, 87)
        Me.GroupControl6.TabIndex = 9
        Me.GroupControl6.Text = "Loja"
        '
        'cmbLoja
        '
        Me.cmbLoja.EnterMoveNextControl = True
        Me.cmbLoja.Location = New System.Drawing.Point(6, 58)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.Default)})
        Me.cmbLoja.Properties.DataSource = Me.LojaBindingSource
        Me.cmbLoja.Properties.DisplayMember = "fantasia"
        Me.cmbLoja.Properties.DropDownRows = 12
        Me.cmbLoja.Properties.NullText = ""
        Me.cmbLoja.Properties.ValueMember = "codigo"
        Me.cmbLoja.Size = New System.Drawing.Size(193, 24)
        Me.cmbLoja.TabIndex = 28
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
        Me.optLoja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Escolher"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Todas")})
        Me.optLoja.Size = New System.Drawing.Size(200, 32)
        Me.optLoja.TabIndex = 7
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
        Me.NavBarControl2.OptionsNavPane.ExpandedWidth = 208
        Me.NavBarControl2.OptionsNavPane.ShowOverflowButton = False
        Me.NavBarControl2.OptionsNavPane.ShowOverflowPanel = False
        Me.NavBarControl2.OptionsNavPane.ShowSplitter = False
        Me.NavBarControl2.ShowIcons = DevExpress.Utils.DefaultBoolean.[False]
        Me.NavBarControl2.Size = New System.Drawing.Size(208, 670)
        Me.NavBarControl2.TabIndex = 55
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
        Me.NavBarGroupControlContainer1.Controls.Add(Me.PanelControl17)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(208, 637)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.PanelControl18)
        Me.PanelControl17.Controls.Add(Me.GroupControl5)
        Me.PanelControl17.Controls.Add(Me.GroupControl4)
        Me.PanelControl17.Controls.Add(Me.GroupControl3)
        Me.PanelControl17.Controls.Add(Me.GroupControl6)
        Me.PanelControl17.Controls.Add(Me.GroupControl1)
        Me.PanelControl17.Controls.Add(Me.GroupControl2)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl17.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(208, 637)
        Me.PanelControl17.TabIndex = 0
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.SimpleButton5)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl18.Location = New System.Drawing.Point(2, 528)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(204, 64)
        Me.PanelControl18.TabIndex = 31
        '
        'frmPrevisaoPedidosMes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmPrevisaoPedidosMes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Previsão de Pagamento de Pedidos - Por mês"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.optZerados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.optData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.optCalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cmdComprador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompradorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optComprador.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dtEntregaFinal.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEntregaFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEntregaInicio.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEntregaInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraLayout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraLayout.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrevisaopedidomesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFinanceito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl2.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtEntregaFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtEntregaInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navPrincipal As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navPedido As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navFornecedor As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navImprimir As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents fraLayout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdExcluirLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvarLayout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents optComprador As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cmdComprador As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CompradorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colmes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprazo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DsCompra As LordaNor.dsCompra
    Friend WithEvents PrevisaopedidomesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFinanceito As LordaNor.dsFinanceito
    Friend WithEvents colmes11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optCalculo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optData As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optZerados As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCadastros As LordaNor.dsCadastros
    Friend WithEvents optLoja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
End Class
