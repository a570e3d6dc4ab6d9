<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMP_ExibirTextoPedidoErro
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
        Me.txtErro = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'txtErro
        '
        Me.txtErro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtErro.Location = New System.Drawing.Point(0, 0)
        Me.txtErro.Name = "txtErro"
        Me.txtErro.Size = New System.Drawing.Size(998, 670)
        Me.txtErro.TabIndex = 0
        Me.txtErro.Text = ""
        '
        'frmMP_ExibirTextoPedidoErro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 670)
        Me.Controls.Add(Me.txtErro)
        Me.IconOptions.ShowIcon = False
        Me.Name = "frmMP_ExibirTextoPedidoErro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pedido com Erro de Integração"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtErro As RichTextBox
End Class
