''' <summary>
''' Asks for a client registration number and returns it to the caller through the shared
''' wn_registrocliente and wl_confirma. Blank input, or input that Valida_Modulo_11_Geral rejects,
''' shows a warning and keeps the form open; SimpleButton1 closes the form without setting either
''' value.
''' </summary>
Public Class frmPegaRegistroCliente
    Private Sub frmPegaRegistroCliente_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtRegistro.Text = ""
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If Not consiste_campos() Then Exit Sub
        wn_registrocliente = txtRegistro.Text
        wl_confirma = True
        Me.Dispose()
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub
    Function consiste_campos() As Boolean
        ' The trimmed text is written back into the box, so the stored number carries no outer
        ' spaces.
        txtRegistro.Text = Trim(txtRegistro.Text)
        If txtRegistro.Text = "" Then
            mensagem("Atenção!", "Informe o Número de Registro do Cliente.")
            txtRegistro.Focus()
            Return False
        End If
        If Not Valida_Modulo_11_Geral(Trim(txtRegistro.Text), 4, 3) Then
            mensagem("Atenção!", "Número de Registro do Cliente inválido.")
            txtRegistro.Focus()
            Return False
        End If
        Return True
    End Function
End Class
