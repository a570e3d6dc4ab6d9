''' <summary>
''' Shows a small dialog that asks for one number and stores it in stNFE.codtransferencia. The mode
''' flag stNFE.transferenciadefeito ("T", "D" or "N") must be set before the form loads, because it
''' picks the captions and the warning texts. On confirm, zero or a negative value shows a warning
''' and keeps the dialog open, while a positive value is stored and the form disposed. Cancel stores
''' 0, a value confirm never stores in the three known modes.
''' </summary>
Public Class frmNFE_NumeroTransferencia

    Private Sub frmNFE_NumeroTransferencia_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Starting at 0 means confirming without typing anything hits the "inform the number"
        ' warning.
        spTransferencia.Value = 0
        Me.Size = New Point(240, 190)
        ' Any other flag value leaves the designer captions in place, and confirm then skips
        ' validation entirely.
        Select Case stNFE.transferenciadefeito
            Case "T"
                fraNumero.Text = "Número da Transferência"
                Me.Text = "Transferência"
            Case "D"
                fraNumero.Text = "Autorização de Defeito"
                Me.Text = "Defeito"
            Case "N"
                fraNumero.Text = "Número da Nota"
                Me.Text = "Itens da Nota"
        End Select

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Select Case stNFE.transferenciadefeito
            Case "T"
                If spTransferencia.Value = 0 Then
                    mensagem("Atenção!", "Informe o número da transferência.")
                    spTransferencia.Focus()
                    Exit Sub
                End If
                If spTransferencia.Value < 0 Then
                    mensagem("Atenção!", "Número da transferência inválido.")
                    spTransferencia.Focus()
                    Exit Sub
                End If
            Case "D"
                If spTransferencia.Value = 0 Then
                    mensagem("Atenção!", "Informe o número da autorização de defeito.")
                    spTransferencia.Focus()
                    Exit Sub
                End If
                If spTransferencia.Value < 0 Then
                    mensagem("Atenção!", "Número da autorização de defeito inválido.")
                    spTransferencia.Focus()
                    Exit Sub
                End If

            Case "N"
                If spTransferencia.Value = 0 Then
                    mensagem("Atenção!", "Informe o número da nota.")
                    spTransferencia.Focus()
                    Exit Sub
                End If
                If spTransferencia.Value < 0 Then
                    mensagem("Atenção!", "Número da nota inválido.")
                    spTransferencia.Focus()
                    Exit Sub
                End If
        End Select

        ' This line is reached only with a positive value, or with any value when the flag is
        ' unknown.
        stNFE.codtransferencia = spTransferencia.Value
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stNFE.codtransferencia = 0
        Me.Dispose()
    End Sub
End Class
