Public Class frmCrediarioFone

    Private Sub frmCrediarioFone_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        spinTipo.Visible = stFone.mostrartipo
        If stFone.operacao = "I" Then
            spinTipo.Value = 1
            txtFone.Text = ""
            txtObs.Text = ""
        Else
            spinTipo.Value = If(IsDBNull(stFoneLinha.Item("codtipofone")), 1, stFoneLinha.Item("codtipofone"))
            txtFone.Text = stFoneLinha.Item("fone").ToString
            txtObs.Text = stFoneLinha.Item("obs").ToString
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtFone.Text = Trim(txtFone.Text)
        If Len(txtFone.Text) < 8 Then
            mensagem("Atenção!", "Telefone inválido.")
            txtFone.Focus()
            Exit Sub
        End If
        stFoneLinha.Item("codtipofone") = spinTipo.Value
        stFoneLinha.Item("fone") = txtFone.Text
        stFoneLinha.Item("obs") = Trim(txtObs.Text)
        stFone.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
