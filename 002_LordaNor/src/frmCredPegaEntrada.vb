''' <summary>
''' Dialog that loads stCrediario.pegaentrada for editing; on confirm it writes the value back and
''' sets confirmaentrada True, while cancel closes without changing either.
''' </summary>
Public Class frmCredPegaEntrada
    Private Sub frmCredPegaEntrada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vlentrada.Value = stCrediario.pegaentrada
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If vlentrada.Value < 0 Then
            mensagem("Atenção", "Informe o valor da entrada.")
            vlentrada.Focus()
            Exit Sub
        End If

        ' confirmaentrada is set only here, so callers can use it to tell a confirm from a cancel.
        stCrediario.pegaentrada = vlentrada.Value
        stCrediario.confirmaentrada = True
        MyBase.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        MyBase.Dispose()
    End Sub
End Class
