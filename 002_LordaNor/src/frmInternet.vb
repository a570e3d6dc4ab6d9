''' <summary>
''' Edits one shared internet-address row: loading clears the fields when operacao is "I" and
''' otherwise copies them from stInternetLinha; confirming rejects an empty address, writes the
''' fields back, and sets confirma so the caller can tell a save from a cancel.
''' </summary>
Public Class frmInternet
    Private Sub frmInternet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stInternet.operacao = "I" Then
            txtInternet.Text = ""
            txtObs.Text = ""
        Else
            txtInternet.Text = stInternetLinha("internet")
            txtObs.Text = stInternetLinha("obs")
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If txtInternet.Text = "" Then
            Call Rotinas.mensagem("Atenção!", "Informe o Endereço Eletrônico.")

            txtInternet.Focus()

            Exit Sub
        End If

        stInternetLinha.BeginEdit()
        stInternetLinha("internet") = txtInternet.EditValue
        stInternetLinha("obs") = txtObs.Text

        If stInternet.operacao = "I" Then
            ' Only new rows get padrao 0; edited rows keep their existing value.
            stInternetLinha("padrao") = 0
        End If

        stInternetLinha.EndEdit()

        stInternet.confirma = True
        Call Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Call Dispose()
    End Sub
End Class
