''' <summary>
''' Edits a receipt's note number, issue date and value held in stRecebimentoLoja. Load copies them
''' onto the screen, confirm validates them, writes them back and sets confirma, and cancel closes
''' without changing anything.
''' </summary>
Public Class frmReceberDetalhes

    Private Sub frmReceberDetalhes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stRecebimentoLoja.tituloformulario <> "" Then Me.Text = stRecebimentoLoja.tituloformulario
        txtNota.Text = stRecebimentoLoja.numeronota
        dtEmissao.DateTime = stRecebimentoLoja.emissaonota
        calValor.Value = stRecebimentoLoja.valornota
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNota.Text = Trim(txtNota.Text)
        If txtNota.Text = "" Then
            mensagem("Atenção!", "Informe o número da nota.")
            txtNota.Focus()
            Exit Sub
        End If
        ' Only dates after today are rejected, so today itself is accepted.
        If dtEmissao.DateTime > Today Then
            mensagem("Atenção!", "Data de emissão maior que hoje.")
            dtEmissao.Focus()
            Exit Sub
        End If
        ' Val keeps only the leading numeric part, so "12A" is stored as 12.
        stRecebimentoLoja.numeronota = Val(txtNota.Text)
        stRecebimentoLoja.emissaonota = dtEmissao.DateTime
        stRecebimentoLoja.valornota = calValor.Value
        stRecebimentoLoja.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
