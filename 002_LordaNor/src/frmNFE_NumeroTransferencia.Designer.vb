<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNFE_NumeroTransferencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNFE_NumeroTransferencia))
        Me.fraNumero = New DevExpress.XtraEditors.GroupControl()
        Me.spTransferencia = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.fraNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNumero.SuspendLayout()
        CType(Me.spTransferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraNumero
        '
        Me.fraNumero.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNumero.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNumero.AppearanceCaption.Options.UseFont = True
        Me.fraNumero.AppearanceCaption.Options.UseForeColor = True
        Me.fraNumero.Controls.Add(Me.spTransferencia)
        Me.fraNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraNumero.Location = New System.Drawing.Point(0, 0)
        Me.fraNumero.Name = "fraNumero"
        Me.fraNumero.Size = New System.Drawing.Size(224, 82)
        Me.fraNumero.TabIndex = 0
        Me.fraNumero.Text = "texto"
        '
        'spTransferencia
        '
        Me.spTransferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spTransferencia.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spTransferencia.Location = New System.Drawing.Point(2, 22)
        Me.spTransferencia.Name = "spTransferencia"
        Me.spTransferencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spTransferencia.Properties.Appearance.Options.UseFont = True
        Me.spTransferencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, New DevExpress.XtraEditors.Controls.EditorButtonImageOptions(), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), New DevExpress.Utils.SerializableAppearanceObject(), New DevExpress.Utils.SerializableAppearanceObject(), New DevExpress.Utils.SerializableAppearanceObject(), New DevExpress.Utils.SerializableAppearanceObject(), "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.spTransferencia.Properties.DisplayFormat.FormatString = "n0"
        Me.spTransferencia.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spTransferencia.Properties.EditFormat.FormatString = "n0"
        Me.spTransferencia.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.spTransferencia.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "n0"
        CType(Me.spTransferencia.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 7
        Me.spTransferencia.Size = New System.Drawing.Size(220, 54)
        Me.spTransferencia.TabIndex = 1
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.SimpleButton1)
        Me.PanelControl6.Controls.Add(Me.cmdCancela)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(0, 82)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(224, 69)
        Me.PanelControl6.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(64, 65)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Confirma"
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(158, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(64, 65)
        Me.cmdCancela.TabIndex = 4
        Me.cmdCancela.Text = "Cancela"
        '
        'frmNFE_NumeroTransferencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 151)
        Me.Controls.Add(Me.fraNumero)
        Me.Controls.Add(Me.PanelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNFE_NumeroTransferencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transferência"
        CType(Me.fraNumero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNumero.ResumeLayout(False)
        CType(Me.spTransferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraNumero As DevExpress.XtraEditors.GroupControl
    Friend WithEvents spTransferencia As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
