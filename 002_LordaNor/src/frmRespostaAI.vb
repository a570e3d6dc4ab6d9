''' <summary>
''' Displays the shared stAI.texto value in txtDev whenever the form loads.
''' </summary>
Public Class frmRespostaAI
    Private Sub frmRespostaAI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtDev.text = VariaveisPublicas.stAI.texto
    End Sub
End Class
