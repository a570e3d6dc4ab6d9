<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCredAlteraCheque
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCredAlteraCheque))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.dtvencimento = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.txtndoc = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.dtvencimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtvencimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.txtndoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(518, 69)
        Me.PanelControl2.TabIndex = 1
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(451, 2)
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
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.dtvencimento)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(242, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(137, 52)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Vencimento"
        '
        'dtvencimento
        '
        Me.dtvencimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtvencimento.EditValue = Nothing
        Me.dtvencimento.EnterMoveNextControl = True
        Me.dtvencimento.Location = New System.Drawing.Point(2, 22)
        Me.dtvencimento.Name = "dtvencimento"
        Me.dtvencimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtvencimento.Properties.Appearance.Options.UseFont = True
        Me.dtvencimento.Properties.Appearance.Options.UseTextOptions = True
        Me.dtvencimento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtvencimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtvencimento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtvencimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtvencimento.Size = New System.Drawing.Size(133, 28)
        Me.dtvencimento.TabIndex = 11
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.calValor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(379, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(137, 52)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Valor"
        '
        'calValor
        '
        Me.calValor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calValor.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.calValor.EnterMoveNextControl = True
        Me.calValor.Location = New System.Drawing.Point(2, 22)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.EditFormat.FormatString = "n2"
        Me.calValor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Size = New System.Drawing.Size(133, 28)
        Me.calValor.TabIndex = 13
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.txtndoc)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(240, 52)
        Me.GroupControl10.TabIndex = 0
        Me.GroupControl10.Text = "Nº do Cheque"
        '
        'txtndoc
        '
        Me.txtndoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtndoc.EditValue = ""
        Me.txtndoc.EnterMoveNextControl = True
        Me.txtndoc.Location = New System.Drawing.Point(2, 22)
        Me.txtndoc.Name = "txtndoc"
        Me.txtndoc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtndoc.Properties.Appearance.Options.UseFont = True
        Me.txtndoc.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtndoc.Properties.MaxLength = 25
        Me.txtndoc.Size = New System.Drawing.Size(236, 28)
        Me.txtndoc.TabIndex = 13
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl10)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(518, 56)
        Me.PanelControl1.TabIndex = 0
        '
        'frmCredAlteraCheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 125)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCredAlteraCheque"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alterar Cheque"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.dtvencimento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtvencimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.txtndoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtvencimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtndoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
