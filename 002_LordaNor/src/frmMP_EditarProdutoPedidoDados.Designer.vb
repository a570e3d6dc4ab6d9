<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_EditarProdutoPedidoDados
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMP_EditarProdutoPedidoDados))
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
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.calcVenda = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.calcVenda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 49)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(684, 69)
        Me.PanelControl3.TabIndex = 1
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(617, 2)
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
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl8)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(684, 48)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl7.Controls.Add(Me.txtDescricao)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(540, 44)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Descrição"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.EditValue = ""
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(2, 22)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescricao.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtDescricao.Properties.Appearance.Options.UseFont = True
        Me.txtDescricao.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescricao.Properties.MaxLength = 90
        Me.txtDescricao.Size = New System.Drawing.Size(536, 22)
        Me.txtDescricao.TabIndex = 2
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl6.Controls.Add(Me.SpinEdit1)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl6.Location = New System.Drawing.Point(542, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(52, 44)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Qtd"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.EnterMoveNextControl = True
        Me.SpinEdit1.Location = New System.Drawing.Point(2, 22)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.SpinEdit1.Properties.Mask.EditMask = "n0"
        Me.SpinEdit1.Properties.MaxLength = 2
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(48, 22)
        Me.SpinEdit1.TabIndex = 7
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl8.Controls.Add(Me.calcVenda)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl8.Location = New System.Drawing.Point(594, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(88, 44)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "Preço"
        '
        'calcVenda
        '
        Me.calcVenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calcVenda.EnterMoveNextControl = True
        Me.calcVenda.Location = New System.Drawing.Point(2, 22)
        Me.calcVenda.Name = "calcVenda"
        Me.calcVenda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calcVenda.Properties.Appearance.Options.UseFont = True
        Me.calcVenda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.calcVenda.Properties.DisplayFormat.FormatString = "n2"
        Me.calcVenda.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcVenda.Properties.EditFormat.FormatString = "n2"
        Me.calcVenda.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcVenda.Properties.Mask.EditMask = "n2"
        Me.calcVenda.Size = New System.Drawing.Size(84, 22)
        Me.calcVenda.TabIndex = 14
        '
        'frmMP_EditarProdutoPedidoDados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 118)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMP_EditarProdutoPedidoDados"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Editar Dados"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.calcVenda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calcVenda As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
End Class
