<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_HomologacaoPluggTo
    Inherits System.Windows.Forms.Form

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
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIDOrder = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIDenvio = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.optStatus = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.optEnvio = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.spPedido = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdPed3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPed2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPed1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSKUFilho = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.spEstoque = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSKUPAI = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.spManuseio = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtIDAck = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtIDOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtIDenvio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.optEnvio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.spPedido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtSKUFilho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.spEstoque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtSKUPAI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.spManuseio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtIDAck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseTextOptions = True
        Me.SimpleButton8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton8.Location = New System.Drawing.Point(12, 231)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(116, 69)
        Me.SimpleButton8.TabIndex = 8
        Me.SimpleButton8.Text = "Integrar Pedido"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 306)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(168, 69)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Alterar Status"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 381)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(168, 69)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Informar Rastreamento"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl4.Controls.Add(Me.txtIDOrder)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 117)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(304, 51)
        Me.GroupControl4.TabIndex = 11
        Me.GroupControl4.Text = "id do Pedido"
        '
        'txtIDOrder
        '
        Me.txtIDOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDOrder.EditValue = ""
        Me.txtIDOrder.EnterMoveNextControl = True
        Me.txtIDOrder.Location = New System.Drawing.Point(2, 22)
        Me.txtIDOrder.Name = "txtIDOrder"
        Me.txtIDOrder.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDOrder.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtIDOrder.Properties.Appearance.Options.UseFont = True
        Me.txtIDOrder.Properties.Appearance.Options.UseForeColor = True
        Me.txtIDOrder.Properties.MaxLength = 30
        Me.txtIDOrder.Size = New System.Drawing.Size(300, 28)
        Me.txtIDOrder.TabIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.txtIDenvio)
        Me.GroupControl1.Location = New System.Drawing.Point(322, 117)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(304, 51)
        Me.GroupControl1.TabIndex = 12
        Me.GroupControl1.Text = "id do Shippiment"
        '
        'txtIDenvio
        '
        Me.txtIDenvio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDenvio.EditValue = ""
        Me.txtIDenvio.EnterMoveNextControl = True
        Me.txtIDenvio.Location = New System.Drawing.Point(2, 22)
        Me.txtIDenvio.Name = "txtIDenvio"
        Me.txtIDenvio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDenvio.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtIDenvio.Properties.Appearance.Options.UseFont = True
        Me.txtIDenvio.Properties.Appearance.Options.UseForeColor = True
        Me.txtIDenvio.Properties.MaxLength = 30
        Me.txtIDenvio.Size = New System.Drawing.Size(300, 28)
        Me.txtIDenvio.TabIndex = 4
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl25.Controls.Add(Me.optStatus)
        Me.GroupControl25.Location = New System.Drawing.Point(186, 306)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(440, 69)
        Me.GroupControl25.TabIndex = 13
        Me.GroupControl25.Text = "Status"
        '
        'optStatus
        '
        Me.optStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optStatus.Location = New System.Drawing.Point(2, 22)
        Me.optStatus.Name = "optStatus"
        Me.optStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatus.Properties.Appearance.Options.UseFont = True
        Me.optStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Pendente"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Aprovado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Cancelado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Faturado")})
        Me.optStatus.Size = New System.Drawing.Size(436, 45)
        Me.optStatus.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.optEnvio)
        Me.GroupControl2.Location = New System.Drawing.Point(188, 381)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(438, 69)
        Me.GroupControl2.TabIndex = 14
        Me.GroupControl2.Text = "Envio"
        '
        'optEnvio
        '
        Me.optEnvio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.optEnvio.Location = New System.Drawing.Point(2, 22)
        Me.optEnvio.Name = "optEnvio"
        Me.optEnvio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnvio.Properties.Appearance.Options.UseFont = True
        Me.optEnvio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Envio Informado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Enviado"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Entregue")})
        Me.optEnvio.Size = New System.Drawing.Size(434, 45)
        Me.optEnvio.TabIndex = 3
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl3.Controls.Add(Me.spPedido)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 174)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(304, 51)
        Me.GroupControl3.TabIndex = 15
        Me.GroupControl3.Text = "Nº do Pedido LordaNor"
        '
        'spPedido
        '
        Me.spPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spPedido.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spPedido.Location = New System.Drawing.Point(2, 22)
        Me.spPedido.Name = "spPedido"
        Me.spPedido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spPedido.Properties.Appearance.Options.UseFont = True
        Me.spPedido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spPedido.Properties.DisplayFormat.FormatString = "n0"
        Me.spPedido.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPedido.Properties.EditFormat.FormatString = "n0"
        Me.spPedido.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spPedido.Properties.Mask.EditMask = "n0"
        Me.spPedido.Properties.MaxLength = 5
        Me.spPedido.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.spPedido.Size = New System.Drawing.Size(300, 28)
        Me.spPedido.TabIndex = 2
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl5.Controls.Add(Me.cmdPed3)
        Me.GroupControl5.Controls.Add(Me.cmdPed2)
        Me.GroupControl5.Controls.Add(Me.cmdPed1)
        Me.GroupControl5.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(614, 99)
        Me.GroupControl5.TabIndex = 16
        Me.GroupControl5.Text = "Pedidos Disponíveis para Homologação"
        '
        'cmdPed3
        '
        Me.cmdPed3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPed3.Appearance.Options.UseFont = True
        Me.cmdPed3.Appearance.Options.UseTextOptions = True
        Me.cmdPed3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdPed3.Location = New System.Drawing.Point(217, 25)
        Me.cmdPed3.Name = "cmdPed3"
        Me.cmdPed3.Size = New System.Drawing.Size(100, 70)
        Me.cmdPed3.TabIndex = 11
        Me.cmdPed3.Text = "Pedido #3"
        '
        'cmdPed2
        '
        Me.cmdPed2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPed2.Appearance.Options.UseFont = True
        Me.cmdPed2.Appearance.Options.UseTextOptions = True
        Me.cmdPed2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdPed2.Location = New System.Drawing.Point(111, 24)
        Me.cmdPed2.Name = "cmdPed2"
        Me.cmdPed2.Size = New System.Drawing.Size(100, 70)
        Me.cmdPed2.TabIndex = 10
        Me.cmdPed2.Text = "Pedido #2"
        '
        'cmdPed1
        '
        Me.cmdPed1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPed1.Appearance.Options.UseFont = True
        Me.cmdPed1.Appearance.Options.UseTextOptions = True
        Me.cmdPed1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdPed1.Location = New System.Drawing.Point(5, 24)
        Me.cmdPed1.Name = "cmdPed1"
        Me.cmdPed1.Size = New System.Drawing.Size(100, 70)
        Me.cmdPed1.TabIndex = 9
        Me.cmdPed1.Text = "Pedido #1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton3.Location = New System.Drawing.Point(271, 231)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(168, 69)
        Me.SimpleButton3.TabIndex = 17
        Me.SimpleButton3.Text = "Receber Todos Pedidos Approved"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseTextOptions = True
        Me.SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton4.Location = New System.Drawing.Point(134, 231)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(131, 69)
        Me.SimpleButton4.TabIndex = 18
        Me.SimpleButton4.Text = "Receber Todos Produtos"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl6.Controls.Add(Me.txtSKUFilho)
        Me.GroupControl6.Location = New System.Drawing.Point(12, 542)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(234, 51)
        Me.GroupControl6.TabIndex = 19
        Me.GroupControl6.Text = "SKU Filho"
        '
        'txtSKUFilho
        '
        Me.txtSKUFilho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSKUFilho.EditValue = ""
        Me.txtSKUFilho.EnterMoveNextControl = True
        Me.txtSKUFilho.Location = New System.Drawing.Point(2, 22)
        Me.txtSKUFilho.Name = "txtSKUFilho"
        Me.txtSKUFilho.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSKUFilho.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSKUFilho.Properties.Appearance.Options.UseFont = True
        Me.txtSKUFilho.Properties.Appearance.Options.UseForeColor = True
        Me.txtSKUFilho.Properties.MaxLength = 30
        Me.txtSKUFilho.Size = New System.Drawing.Size(230, 28)
        Me.txtSKUFilho.TabIndex = 4
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl7.Controls.Add(Me.spEstoque)
        Me.GroupControl7.Location = New System.Drawing.Point(252, 542)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(106, 51)
        Me.GroupControl7.TabIndex = 20
        Me.GroupControl7.Text = "Estoque"
        '
        'spEstoque
        '
        Me.spEstoque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spEstoque.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spEstoque.Location = New System.Drawing.Point(2, 22)
        Me.spEstoque.Name = "spEstoque"
        Me.spEstoque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spEstoque.Properties.Appearance.Options.UseFont = True
        Me.spEstoque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spEstoque.Properties.DisplayFormat.FormatString = "n0"
        Me.spEstoque.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spEstoque.Properties.EditFormat.FormatString = "n0"
        Me.spEstoque.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spEstoque.Properties.Mask.EditMask = "n0"
        Me.spEstoque.Properties.MaxLength = 5
        Me.spEstoque.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.spEstoque.Size = New System.Drawing.Size(102, 28)
        Me.spEstoque.TabIndex = 2
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseTextOptions = True
        Me.SimpleButton5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton5.Location = New System.Drawing.Point(364, 542)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(106, 51)
        Me.SimpleButton5.TabIndex = 22
        Me.SimpleButton5.Text = "Atualizar Estoque"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl8.Controls.Add(Me.txtID)
        Me.GroupControl8.Location = New System.Drawing.Point(14, 610)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(234, 51)
        Me.GroupControl8.TabIndex = 23
        Me.GroupControl8.Text = "ACK + Pedido Zero para resolver erros"
        '
        'txtID
        '
        Me.txtID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtID.EditValue = ""
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(2, 22)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.MaxLength = 30
        Me.txtID.Size = New System.Drawing.Size(230, 28)
        Me.txtID.TabIndex = 4
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseTextOptions = True
        Me.SimpleButton6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton6.Location = New System.Drawing.Point(252, 610)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(97, 51)
        Me.SimpleButton6.TabIndex = 24
        Me.SimpleButton6.Text = "Atualizar"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseTextOptions = True
        Me.SimpleButton7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton7.Location = New System.Drawing.Point(252, 676)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(97, 51)
        Me.SimpleButton7.TabIndex = 26
        Me.SimpleButton7.Text = "Receber"
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl9.Controls.Add(Me.txtSKUPAI)
        Me.GroupControl9.Location = New System.Drawing.Point(16, 676)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(234, 51)
        Me.GroupControl9.TabIndex = 25
        Me.GroupControl9.Text = "Receber Produto Unico pelo SKU pai"
        '
        'txtSKUPAI
        '
        Me.txtSKUPAI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSKUPAI.EditValue = ""
        Me.txtSKUPAI.EnterMoveNextControl = True
        Me.txtSKUPAI.Location = New System.Drawing.Point(2, 22)
        Me.txtSKUPAI.Name = "txtSKUPAI"
        Me.txtSKUPAI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSKUPAI.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSKUPAI.Properties.Appearance.Options.UseFont = True
        Me.txtSKUPAI.Properties.Appearance.Options.UseForeColor = True
        Me.txtSKUPAI.Properties.MaxLength = 30
        Me.txtSKUPAI.Size = New System.Drawing.Size(230, 28)
        Me.txtSKUPAI.TabIndex = 4
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseTextOptions = True
        Me.SimpleButton9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton9.Location = New System.Drawing.Point(2, 124)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(125, 51)
        Me.SimpleButton9.TabIndex = 27
        Me.SimpleButton9.Text = "Atualizar Manuseio"
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl10.Controls.Add(Me.spManuseio)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl10.Location = New System.Drawing.Point(2, 22)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(125, 51)
        Me.GroupControl10.TabIndex = 28
        Me.GroupControl10.Text = "Dias"
        '
        'spManuseio
        '
        Me.spManuseio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spManuseio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spManuseio.Location = New System.Drawing.Point(2, 22)
        Me.spManuseio.Name = "spManuseio"
        Me.spManuseio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spManuseio.Properties.Appearance.Options.UseFont = True
        Me.spManuseio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spManuseio.Properties.DisplayFormat.FormatString = "n0"
        Me.spManuseio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spManuseio.Properties.EditFormat.FormatString = "n0"
        Me.spManuseio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spManuseio.Properties.Mask.EditMask = "n0"
        Me.spManuseio.Properties.MaxLength = 5
        Me.spManuseio.Properties.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.spManuseio.Size = New System.Drawing.Size(121, 28)
        Me.spManuseio.TabIndex = 2
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseTextOptions = True
        Me.SimpleButton10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton10.Location = New System.Drawing.Point(2, 73)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(125, 51)
        Me.SimpleButton10.TabIndex = 29
        Me.SimpleButton10.Text = "Carregar Manuseio"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl12.Controls.Add(Me.ProgressBarControl1)
        Me.GroupControl12.Controls.Add(Me.SimpleButton9)
        Me.GroupControl12.Controls.Add(Me.SimpleButton10)
        Me.GroupControl12.Controls.Add(Me.GroupControl10)
        Me.GroupControl12.Location = New System.Drawing.Point(497, 542)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(129, 213)
        Me.GroupControl12.TabIndex = 31
        Me.GroupControl12.Text = "Manuseio"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBarControl1.Location = New System.Drawing.Point(2, 175)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(125, 36)
        Me.ProgressBarControl1.TabIndex = 30
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseTextOptions = True
        Me.SimpleButton11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton11.Location = New System.Drawing.Point(254, 747)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(97, 51)
        Me.SimpleButton11.TabIndex = 33
        Me.SimpleButton11.Text = "Atualizar"
        '
        'GroupControl11
        '
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl11.Controls.Add(Me.txtIDAck)
        Me.GroupControl11.Location = New System.Drawing.Point(16, 747)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(234, 51)
        Me.GroupControl11.TabIndex = 32
        Me.GroupControl11.Text = "ACK False"
        '
        'txtIDAck
        '
        Me.txtIDAck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIDAck.EditValue = ""
        Me.txtIDAck.EnterMoveNextControl = True
        Me.txtIDAck.Location = New System.Drawing.Point(2, 22)
        Me.txtIDAck.Name = "txtIDAck"
        Me.txtIDAck.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDAck.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtIDAck.Properties.Appearance.Options.UseFont = True
        Me.txtIDAck.Properties.Appearance.Options.UseForeColor = True
        Me.txtIDAck.Properties.MaxLength = 30
        Me.txtIDAck.Size = New System.Drawing.Size(230, 28)
        Me.txtIDAck.TabIndex = 4
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseTextOptions = True
        Me.SimpleButton13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton13.Location = New System.Drawing.Point(445, 231)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(181, 69)
        Me.SimpleButton13.TabIndex = 35
        Me.SimpleButton13.Text = "Receber Todos Pedidos Ack=false"
        '
        'frmMP_HomologacaoPluggTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(638, 827)
        Me.Controls.Add(Me.SimpleButton13)
        Me.Controls.Add(Me.SimpleButton11)
        Me.Controls.Add(Me.GroupControl11)
        Me.Controls.Add(Me.GroupControl12)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl25)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Name = "frmMP_HomologacaoPluggTo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Homologação PlugTo"
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtIDOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtIDenvio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.optStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.optEnvio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.spPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtSKUFilho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.spEstoque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtSKUPAI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.spManuseio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.txtIDAck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIDOrder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIDenvio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optStatus As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optEnvio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spPedido As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdPed3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPed2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPed1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSKUFilho As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spEstoque As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSKUPAI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spManuseio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIDAck As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
End Class
