<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRespostaAI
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
        txtDev = New DevExpress.XtraRichEdit.RichEditControl()
        SuspendLayout()
        ' 
        ' txtDev
        ' 
        txtDev.Dock = DockStyle.Fill
        txtDev.Location = New Point(0, 0)
        txtDev.Name = "txtDev"
        txtDev.Options.DocumentSaveOptions.CurrentFormat = DevExpress.XtraRichEdit.DocumentFormat.PlainText
        txtDev.Size = New Size(998, 670)
        txtDev.TabIndex = 1
        txtDev.Text = "RichEditControl1"
        ' 
        ' frmRespostaAI
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(998, 670)
        Controls.Add(txtDev)
        IconOptions.ShowIcon = False
        Name = "frmRespostaAI"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Resposta AI"
        ResumeLayout(False)
    End Sub
    Friend WithEvents txtDev As DevExpress.XtraRichEdit.RichEditControl
End Class
