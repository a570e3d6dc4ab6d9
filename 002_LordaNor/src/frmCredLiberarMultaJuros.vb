''' <summary>
''' Dialog that loads contract, installment and the two Multa/Juros release options from shared
''' stCrediario, then writes the options back, marking confirma, only after the user confirms.
''' </summary>
Public Class frmCredLiberarMultaJuros

    Private Sub frmCredLiberarMultaJuros_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblContrato.Text = stCrediario.ncontrato
        lblParcela.Text = stCrediario.descrparcela
        optMulta.EditValue = stCrediario.liberamulta
        optJuros.EditValue = stCrediario.liberajuros

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Declining leaves stCrediario unchanged and the form open.
        If confirma("Multa/Juros", "Confirma alterações ?") = False Then Exit Sub

        ' Only this path sets confirma.
        stCrediario.confirma = True
        stCrediario.liberamulta = CInt(optMulta.EditValue)
        stCrediario.liberajuros = CInt(optJuros.EditValue)
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancel writes nothing back.
        Me.Dispose()
    End Sub
End Class
