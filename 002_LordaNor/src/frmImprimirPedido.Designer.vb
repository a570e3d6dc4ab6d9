<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimirPedido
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimirPedido))
		Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
		Me.pedidoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsCompra = New LordaNor.dsCompra()
		Me.fornecedorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsFornecedor = New LordaNor.dsFornecedor()
		Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
		Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
		Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
		Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsImpPedidoCompra = New LordaNor.dsImpPedidoCompra()
		Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
		Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
		Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
		Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
		Me.formapagtoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
		Me.DsCadastros = New LordaNor.dsCadastros()
		Me.parametrosBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
		Me.TamanhoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.pedidoitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.pedidoitemlojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
		Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
		Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
		Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
		Me.RadioGroup3 = New DevExpress.XtraEditors.RadioGroup()
		Me.pctLogo710x355 = New System.Windows.Forms.PictureBox()
		Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
		CType(Me.pedidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fornecedorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl1.SuspendLayout()
		CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl4.SuspendLayout()
		CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsImpPedidoCompra, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl1.SuspendLayout()
		CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl3.SuspendLayout()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl2.SuspendLayout()
		CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl2.SuspendLayout()
		CType(Me.formapagtoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.parametrosBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pedidoitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pedidoitemlojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl5.SuspendLayout()
		CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl3.SuspendLayout()
		CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl6.SuspendLayout()
		CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl7.SuspendLayout()
		Me.SuspendLayout()
		'
		'SimpleButton1
		'
		Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
		Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
		Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
		Me.SimpleButton1.Name = "SimpleButton1"
		Me.SimpleButton1.Size = New System.Drawing.Size(65, 63)
		Me.SimpleButton1.TabIndex = 1
		Me.SimpleButton1.Text = "Imprimir"
		'
		'pedidoBindingSource
		'
		Me.pedidoBindingSource.DataMember = "pedcompra"
		Me.pedidoBindingSource.DataSource = Me.DsCompra
		'
		'DsCompra
		'
		Me.DsCompra.DataSetName = "dsCompra"
		Me.DsCompra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'fornecedorBindingSource
		'
		Me.fornecedorBindingSource.DataMember = "fornecedor"
		Me.fornecedorBindingSource.DataSource = Me.DsFornecedor
		'
		'DsFornecedor
		'
		Me.DsFornecedor.DataSetName = "dsFornecedor"
		Me.DsFornecedor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GroupControl1
		'
		Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl1.AppearanceCaption.Options.UseFont = True
		Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl1.Controls.Add(Me.GroupControl4)
		Me.GroupControl1.Controls.Add(Me.RadioGroup1)
		Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupControl1.Location = New System.Drawing.Point(0, 53)
		Me.GroupControl1.Name = "GroupControl1"
		Me.GroupControl1.Size = New System.Drawing.Size(563, 103)
		Me.GroupControl1.TabIndex = 2
		Me.GroupControl1.Text = "Tipo de Impressão"
		'
		'GroupControl4
		'
		Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl4.AppearanceCaption.Options.UseFont = True
		Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl4.Controls.Add(Me.LookUpEdit1)
		Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupControl4.Location = New System.Drawing.Point(348, 22)
		Me.GroupControl4.Name = "GroupControl4"
		Me.GroupControl4.Size = New System.Drawing.Size(213, 79)
		Me.GroupControl4.TabIndex = 4
		Me.GroupControl4.Text = "Loja"
		'
		'LookUpEdit1
		'
		Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
		Me.LookUpEdit1.Name = "LookUpEdit1"
		Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
		Me.LookUpEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LookUpEdit1.Properties.AppearanceDropDown.Options.UseFont = True
		Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Loja", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
		Me.LookUpEdit1.Properties.DataSource = Me.LojaBindingSource
		Me.LookUpEdit1.Properties.DisplayMember = "fantasia"
		Me.LookUpEdit1.Properties.DropDownRows = 15
		Me.LookUpEdit1.Properties.ValueMember = "codigo"
		Me.LookUpEdit1.Size = New System.Drawing.Size(209, 26)
		Me.LookUpEdit1.TabIndex = 1
		'
		'LojaBindingSource
		'
		Me.LojaBindingSource.DataMember = "loja"
		Me.LojaBindingSource.DataSource = Me.DsImpPedidoCompra
		'
		'DsImpPedidoCompra
		'
		Me.DsImpPedidoCompra.DataSetName = "dsImpPedidoCompra"
		Me.DsImpPedidoCompra.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'RadioGroup1
		'
		Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Left
		Me.RadioGroup1.Location = New System.Drawing.Point(2, 22)
		Me.RadioGroup1.Name = "RadioGroup1"
		Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
		Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Agrupado Todas Lojas"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Apenas uma Loja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Um Pedido por Folha")})
		Me.RadioGroup1.Size = New System.Drawing.Size(346, 79)
		Me.RadioGroup1.TabIndex = 0
		'
		'PanelControl1
		'
		Me.PanelControl1.Controls.Add(Me.GroupControl3)
		Me.PanelControl1.Controls.Add(Me.GroupControl2)
		Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
		Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
		Me.PanelControl1.Name = "PanelControl1"
		Me.PanelControl1.Size = New System.Drawing.Size(563, 53)
		Me.PanelControl1.TabIndex = 3
		'
		'GroupControl3
		'
		Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl3.AppearanceCaption.Options.UseFont = True
		Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl3.Controls.Add(Me.LabelControl2)
		Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupControl3.Location = New System.Drawing.Point(105, 2)
		Me.GroupControl3.Name = "GroupControl3"
		Me.GroupControl3.Size = New System.Drawing.Size(456, 49)
		Me.GroupControl3.TabIndex = 4
		Me.GroupControl3.Text = "Fornecedor"
		'
		'LabelControl2
		'
		Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl2.Appearance.Options.UseFont = True
		Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
		Me.LabelControl2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.fornecedorBindingSource, "razao", True))
		Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LabelControl2.Location = New System.Drawing.Point(2, 22)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
		Me.LabelControl2.Size = New System.Drawing.Size(452, 25)
		Me.LabelControl2.TabIndex = 1
		'
		'GroupControl2
		'
		Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl2.AppearanceCaption.Options.UseFont = True
		Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
		Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GroupControl2.Controls.Add(Me.LabelControl1)
		Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
		Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
		Me.GroupControl2.Name = "GroupControl2"
		Me.GroupControl2.Size = New System.Drawing.Size(103, 49)
		Me.GroupControl2.TabIndex = 3
		Me.GroupControl2.Text = "Pedido"
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl1.Appearance.Options.UseFont = True
		Me.LabelControl1.Appearance.Options.UseTextOptions = True
		Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
		Me.LabelControl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.pedidoBindingSource, "codigopedido", True))
		Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LabelControl1.Location = New System.Drawing.Point(2, 22)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(99, 25)
		Me.LabelControl1.TabIndex = 0
		'
		'SimpleButton2
		'
		Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
		Me.SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
		Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.SimpleButton2.Location = New System.Drawing.Point(496, 2)
		Me.SimpleButton2.Name = "SimpleButton2"
		Me.SimpleButton2.Size = New System.Drawing.Size(65, 63)
		Me.SimpleButton2.TabIndex = 4
		Me.SimpleButton2.Text = "Sair"
		'
		'PanelControl2
		'
		Me.PanelControl2.Controls.Add(Me.SimpleButton2)
		Me.PanelControl2.Controls.Add(Me.SimpleButton1)
		Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelControl2.Location = New System.Drawing.Point(0, 341)
		Me.PanelControl2.Name = "PanelControl2"
		Me.PanelControl2.Size = New System.Drawing.Size(563, 67)
		Me.PanelControl2.TabIndex = 5
		'
		'formapagtoBindingSource1
		'
		Me.formapagtoBindingSource1.DataMember = "formapagto"
		Me.formapagtoBindingSource1.DataSource = Me.DsCadastros
		'
		'DsCadastros
		'
		Me.DsCadastros.DataSetName = "dsCadastros"
		Me.DsCadastros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'parametrosBindingSource2
		'
		Me.parametrosBindingSource2.DataMember = "parametros"
		Me.parametrosBindingSource2.DataSource = Me.DsCadastros
		'
		'TamanhoBindingSource
		'
		Me.TamanhoBindingSource.DataMember = "tamanho"
		Me.TamanhoBindingSource.DataSource = Me.DsImpPedidoCompra
		'
		'pedidoitemBindingSource
		'
		Me.pedidoitemBindingSource.DataMember = "pedido_item"
		Me.pedidoitemBindingSource.DataSource = Me.DsImpPedidoCompra
		'
		'pedidoitemlojaBindingSource
		'
		Me.pedidoitemlojaBindingSource.DataMember = "pedido_item_loja"
		Me.pedidoitemlojaBindingSource.DataSource = Me.DsImpPedidoCompra
		'
		'RadioGroup2
		'
		Me.RadioGroup2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RadioGroup2.Location = New System.Drawing.Point(2, 22)
		Me.RadioGroup2.Name = "RadioGroup2"
		Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
		Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Custo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Venda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Ambos")})
		Me.RadioGroup2.Size = New System.Drawing.Size(342, 32)
		Me.RadioGroup2.TabIndex = 6
		'
		'GroupControl5
		'
		Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl5.AppearanceCaption.Options.UseFont = True
		Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl5.Controls.Add(Me.RadioGroup2)
		Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
		Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
		Me.GroupControl5.Name = "GroupControl5"
		Me.GroupControl5.Size = New System.Drawing.Size(346, 56)
		Me.GroupControl5.TabIndex = 7
		Me.GroupControl5.Text = "Imprimir Preços"
		'
		'PanelControl3
		'
		Me.PanelControl3.Controls.Add(Me.GroupControl6)
		Me.PanelControl3.Controls.Add(Me.GroupControl5)
		Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
		Me.PanelControl3.Location = New System.Drawing.Point(0, 156)
		Me.PanelControl3.Name = "PanelControl3"
		Me.PanelControl3.Size = New System.Drawing.Size(563, 60)
		Me.PanelControl3.TabIndex = 8
		'
		'GroupControl6
		'
		Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl6.AppearanceCaption.Options.UseFont = True
		Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl6.Controls.Add(Me.RadioGroup3)
		Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupControl6.Location = New System.Drawing.Point(348, 2)
		Me.GroupControl6.Name = "GroupControl6"
		Me.GroupControl6.Size = New System.Drawing.Size(213, 56)
		Me.GroupControl6.TabIndex = 8
		Me.GroupControl6.Text = "Imprimir Totais"
		'
		'RadioGroup3
		'
		Me.RadioGroup3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.RadioGroup3.Location = New System.Drawing.Point(2, 22)
		Me.RadioGroup3.Name = "RadioGroup3"
		Me.RadioGroup3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RadioGroup3.Properties.Appearance.Options.UseFont = True
		Me.RadioGroup3.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Sim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Não")})
		Me.RadioGroup3.Size = New System.Drawing.Size(209, 32)
		Me.RadioGroup3.TabIndex = 6
		'
		'pctLogo710x355
		'
		Me.pctLogo710x355.Dock = System.Windows.Forms.DockStyle.Left
		Me.pctLogo710x355.Location = New System.Drawing.Point(2, 22)
		Me.pctLogo710x355.Name = "pctLogo710x355"
		Me.pctLogo710x355.Size = New System.Drawing.Size(200, 101)
		Me.pctLogo710x355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pctLogo710x355.TabIndex = 60
		Me.pctLogo710x355.TabStop = False
		'
		'GroupControl7
		'
		Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
		Me.GroupControl7.AppearanceCaption.Options.UseFont = True
		Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
		Me.GroupControl7.Controls.Add(Me.pctLogo710x355)
		Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupControl7.Location = New System.Drawing.Point(0, 216)
		Me.GroupControl7.Name = "GroupControl7"
		Me.GroupControl7.Size = New System.Drawing.Size(563, 125)
		Me.GroupControl7.TabIndex = 61
		Me.GroupControl7.Text = "Logotipo"
		'
		'frmImprimirPedido
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(563, 408)
		Me.Controls.Add(Me.PanelControl2)
		Me.Controls.Add(Me.GroupControl7)
		Me.Controls.Add(Me.PanelControl3)
		Me.Controls.Add(Me.GroupControl1)
		Me.Controls.Add(Me.PanelControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.IconOptions.ShowIcon = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmImprimirPedido"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Imprimir Pedido"
		CType(Me.pedidoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsCompra, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fornecedorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl1.ResumeLayout(False)
		CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl4.ResumeLayout(False)
		CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsImpPedidoCompra, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl1.ResumeLayout(False)
		CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl3.ResumeLayout(False)
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl2.ResumeLayout(False)
		CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl2.ResumeLayout(False)
		CType(Me.formapagtoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.parametrosBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TamanhoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pedidoitemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pedidoitemlojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl5.ResumeLayout(False)
		CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl3.ResumeLayout(False)
		CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl6.ResumeLayout(False)
		CType(Me.RadioGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupControl7.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TamanhoBindingSource As BindingSource
	Friend WithEvents DsImpPedidoCompra As LordaNor.dsImpPedidoCompra
	Friend WithEvents pedidoitemBindingSource As BindingSource
	Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents pedidoitemlojaBindingSource As BindingSource
	Friend WithEvents pedidoBindingSource As BindingSource
	Friend WithEvents DsCompra As LordaNor.dsCompra
	Friend WithEvents fornecedorBindingSource As BindingSource
	Friend WithEvents DsFornecedor As LordaNor.dsFornecedor
	Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
	Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
	Friend WithEvents LojaBindingSource As BindingSource
	Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents formapagtoBindingSource1 As BindingSource
	Friend WithEvents DsCadastros As LordaNor.dsCadastros
	Friend WithEvents parametrosBindingSource2 As BindingSource
	Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
	Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
	Friend WithEvents RadioGroup3 As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents pctLogo710x355 As PictureBox
	Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
End Class
