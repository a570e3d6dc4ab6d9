<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMP_VincularNFe
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_VincularNFe))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.fra04 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.fra00 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.spNota = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraVelmerex = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEmissor = New DevExpress.XtraEditors.LookUpEdit()
        Me.LojaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadastros = New LordaNor.dsCadastros()
        Me.fra01 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValorNota = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblValorPedido = New DevExpress.XtraEditors.LabelControl()
        Me.fra02 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDestinatarioPedido = New DevExpress.XtraEditors.LabelControl()
        Me.fra03 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDestinatarioNota = New DevExpress.XtraEditors.LabelControl()
        CType(Me.fra04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra04.SuspendLayout()
        CType(Me.fra00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra00.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.spNota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVelmerex.SuspendLayout()
        CType(Me.cmbEmissor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fra01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra01.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.fra02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra02.SuspendLayout()
        CType(Me.fra03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fra03.SuspendLayout()
        Me.SuspendLayout()
        '
        'fra04
        '
        Me.fra04.Controls.Add(Me.cmdCancela)
        Me.fra04.Controls.Add(Me.cmdConfirma)
        Me.fra04.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fra04.Location = New System.Drawing.Point(0, 269)
        Me.fra04.Name = "fra04"
        Me.fra04.Size = New System.Drawing.Size(564, 69)
        Me.fra04.TabIndex = 5
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(497, 2)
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
        'fra00
        '
        Me.fra00.Controls.Add(Me.GroupControl1)
        Me.fra00.Controls.Add(Me.SimpleButton1)
        Me.fra00.Controls.Add(Me.fraVelmerex)
        Me.fra00.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra00.Location = New System.Drawing.Point(0, 0)
        Me.fra00.Name = "fra00"
        Me.fra00.Size = New System.Drawing.Size(564, 69)
        Me.fra00.TabIndex = 6
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.spNota)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(282, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(215, 65)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Número da NF-e"
        '
        'spNota
        '
        Me.spNota.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spNota.Location = New System.Drawing.Point(5, 30)
        Me.spNota.Name = "spNota"
        Me.spNota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spNota.Properties.Appearance.Options.UseFont = True
        Me.spNota.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.spNota.Properties.DisplayFormat.FormatString = "n0"
        Me.spNota.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spNota.Properties.EditFormat.FormatString = "n0"
        Me.spNota.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spNota.Properties.Mask.EditMask = "n0"
        Me.spNota.Properties.MaxLength = 7
        Me.spNota.Properties.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.spNota.Size = New System.Drawing.Size(117, 28)
        Me.spNota.TabIndex = 5
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(497, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 65)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Avançar"
        '
        'fraVelmerex
        '
        Me.fraVelmerex.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraVelmerex.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraVelmerex.AppearanceCaption.Options.UseFont = True
        Me.fraVelmerex.AppearanceCaption.Options.UseForeColor = True
        Me.fraVelmerex.Controls.Add(Me.cmbEmissor)
        Me.fraVelmerex.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraVelmerex.Location = New System.Drawing.Point(2, 2)
        Me.fraVelmerex.Name = "fraVelmerex"
        Me.fraVelmerex.Size = New System.Drawing.Size(280, 65)
        Me.fraVelmerex.TabIndex = 3
        Me.fraVelmerex.Text = "Emissor"
        '
        'cmbEmissor
        '
        Me.cmbEmissor.Location = New System.Drawing.Point(5, 30)
        Me.cmbEmissor.Name = "cmbEmissor"
        Me.cmbEmissor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmissor.Properties.Appearance.Options.UseFont = True
        Me.cmbEmissor.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEmissor.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbEmissor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEmissor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fantasia", "Emissor", 97, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cmbEmissor.Properties.DataSource = Me.LojaBindingSource
        Me.cmbEmissor.Properties.DisplayMember = "fantasia"
        Me.cmbEmissor.Properties.DropDownRows = 22
        Me.cmbEmissor.Properties.ValueMember = "codigo"
        Me.cmbEmissor.Size = New System.Drawing.Size(270, 28)
        Me.cmbEmissor.TabIndex = 3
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
        'fra01
        '
        Me.fra01.Controls.Add(Me.GroupControl2)
        Me.fra01.Controls.Add(Me.GroupControl3)
        Me.fra01.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra01.Location = New System.Drawing.Point(0, 69)
        Me.fra01.Name = "fra01"
        Me.fra01.Size = New System.Drawing.Size(564, 69)
        Me.fra01.TabIndex = 7
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblValorNota)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(282, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(280, 65)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Valor da Nota"
        '
        'lblValorNota
        '
        Me.lblValorNota.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorNota.Appearance.Options.UseFont = True
        Me.lblValorNota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValorNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValorNota.Location = New System.Drawing.Point(2, 22)
        Me.lblValorNota.Name = "lblValorNota"
        Me.lblValorNota.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblValorNota.Size = New System.Drawing.Size(276, 41)
        Me.lblValorNota.TabIndex = 25
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblValorPedido)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(280, 65)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Valor do Pedido"
        '
        'lblValorPedido
        '
        Me.lblValorPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPedido.Appearance.Options.UseFont = True
        Me.lblValorPedido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblValorPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValorPedido.Location = New System.Drawing.Point(2, 22)
        Me.lblValorPedido.Name = "lblValorPedido"
        Me.lblValorPedido.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblValorPedido.Size = New System.Drawing.Size(276, 41)
        Me.lblValorPedido.TabIndex = 24
        '
        'fra02
        '
        Me.fra02.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra02.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fra02.AppearanceCaption.Options.UseFont = True
        Me.fra02.AppearanceCaption.Options.UseForeColor = True
        Me.fra02.Controls.Add(Me.lblDestinatarioPedido)
        Me.fra02.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra02.Location = New System.Drawing.Point(0, 138)
        Me.fra02.Name = "fra02"
        Me.fra02.Size = New System.Drawing.Size(564, 65)
        Me.fra02.TabIndex = 8
        Me.fra02.Text = "Destinatário do Pedido"
        '
        'lblDestinatarioPedido
        '
        Me.lblDestinatarioPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestinatarioPedido.Appearance.Options.UseFont = True
        Me.lblDestinatarioPedido.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDestinatarioPedido.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDestinatarioPedido.Location = New System.Drawing.Point(2, 22)
        Me.lblDestinatarioPedido.Name = "lblDestinatarioPedido"
        Me.lblDestinatarioPedido.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDestinatarioPedido.Size = New System.Drawing.Size(560, 41)
        Me.lblDestinatarioPedido.TabIndex = 25
        '
        'fra03
        '
        Me.fra03.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra03.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fra03.AppearanceCaption.Options.UseFont = True
        Me.fra03.AppearanceCaption.Options.UseForeColor = True
        Me.fra03.Controls.Add(Me.lblDestinatarioNota)
        Me.fra03.Dock = System.Windows.Forms.DockStyle.Top
        Me.fra03.Location = New System.Drawing.Point(0, 203)
        Me.fra03.Name = "fra03"
        Me.fra03.Size = New System.Drawing.Size(564, 65)
        Me.fra03.TabIndex = 9
        Me.fra03.Text = "Destinatário da Nota"
        '
        'lblDestinatarioNota
        '
        Me.lblDestinatarioNota.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDestinatarioNota.Appearance.Options.UseFont = True
        Me.lblDestinatarioNota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDestinatarioNota.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDestinatarioNota.Location = New System.Drawing.Point(2, 22)
        Me.lblDestinatarioNota.Name = "lblDestinatarioNota"
        Me.lblDestinatarioNota.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblDestinatarioNota.Size = New System.Drawing.Size(560, 41)
        Me.lblDestinatarioNota.TabIndex = 25
        '
        'frmMP_VincularNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 338)
        Me.Controls.Add(Me.fra03)
        Me.Controls.Add(Me.fra02)
        Me.Controls.Add(Me.fra01)
        Me.Controls.Add(Me.fra00)
        Me.Controls.Add(Me.fra04)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_VincularNFe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vincular NF-e"
        CType(Me.fra04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra04.ResumeLayout(False)
        CType(Me.fra00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra00.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.spNota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraVelmerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVelmerex.ResumeLayout(False)
        CType(Me.cmbEmissor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LojaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadastros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fra01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra01.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.fra02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra02.ResumeLayout(False)
        CType(Me.fra03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fra03.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fra04 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fra00 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraVelmerex As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fra01 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fra02 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fra03 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblValorNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValorPedido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDestinatarioPedido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDestinatarioNota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbEmissor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LojaBindingSource As BindingSource
    Friend WithEvents DsCadastros As dsCadastros
    Friend WithEvents spNota As DevExpress.XtraEditors.SpinEdit
End Class
