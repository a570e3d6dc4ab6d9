''' <summary>
''' Prompts for a points amount. On load it captions the frame according to stPegaPreco.nomeform and
''' zeroes the spinner. Confirm stores the value, zero included, in stPegaPreco.pontos and sets
''' confirma True. Cancel sets confirma False, and both buttons dispose the form.
''' </summary>
Public Class frmPegaPontos

    Private Sub frmPegaPontos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case stPegaPreco.nomeform
            Case "frmAlterarPontosModelo"
                fraPontos.Text = "Pontos"

            Case "frmPontos"
                fraPontos.Text = "Quantidade de Pontos para Resgate"

        End Select
        SpinEdit1.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stPegaPreco.confirma = True
        stPegaPreco.pontos = SpinEdit1.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPegaPreco.confirma = False
        Me.Dispose()
    End Sub
End Class
