<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpcaoFotoProduto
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
        Me.cmd2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'cmd2
        '
        Me.cmd2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.Appearance.Options.UseFont = True
        Me.cmd2.Appearance.Options.UseTextOptions = True
        Me.cmd2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmd2.Location = New System.Drawing.Point(173, 12)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(155, 79)
        Me.cmd2.TabIndex = 1
        Me.cmd2.Text = "Fotos Marketplace/FTP"
        '
        'cmd1
        '
        Me.cmd1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.Appearance.Options.UseFont = True
        Me.cmd1.Appearance.Options.UseTextOptions = True
        Me.cmd1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmd1.Location = New System.Drawing.Point(12, 12)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(155, 79)
        Me.cmd1.TabIndex = 0
        Me.cmd1.Text = "Fotos Padrão LordaNor"
        '
        'frmOpcaoFotoProduto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 100)
        Me.Controls.Add(Me.cmd1)
        Me.Controls.Add(Me.cmd2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOpcaoFotoProduto"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipo de Consulta"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd1 As DevExpress.XtraEditors.SimpleButton
End Class
