' Checks a code typed by the user against stCrediario.codigovalidacaocelular and records the
' result in stCrediario.confirmavalidacaocelular. Enter in the text box and the confirm button run
' the same check and close the form only when it passes. Cancel clears the flag and closes.
Imports DevExpress.XtraEditors
Public Class frmCredValidadarCelular
    Private Sub frmCredValidadarCelular_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtCodigo.Text = ""
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        e.Handled = so_numeros_dev(e, txtCodigo)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            If confirma_celular() Then Me.Dispose()
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma_celular() Then Me.Dispose()
    End Sub

    Public Function confirma_celular() As Boolean

        txtCodigo.Text = Trim(txtCodigo.Text)

        If txtCodigo.Text = "" Then
            mensagem("Atenção!", "Informe o Código enviado para o Celular do Cliente.")
            txtCodigo.Focus()
            Return False
        End If

        ' Only a minimum length is enforced, so a longer entry still reaches the comparison below
        ' and fails unless it matches exactly.
        If Len(txtCodigo.Text) < 6 Then
            mensagem("Atenção!", "Código deve conter 6 números.")
            txtCodigo.Focus()
            Return False
        End If

        If txtCodigo.Text <> stCrediario.codigovalidacaocelular Then
            mensagem("Atenção!", "Código inválido.")
            txtCodigo.Focus()
            Return False
        End If

        ' Set only on an exact match; a failed attempt leaves the flag's previous value untouched.
        stCrediario.confirmavalidacaocelular = True

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Cancelling clears the flag, so it also undoes an earlier successful confirmation.
        stCrediario.confirmavalidacaocelular = False
        Me.Dispose()
    End Sub

End Class
