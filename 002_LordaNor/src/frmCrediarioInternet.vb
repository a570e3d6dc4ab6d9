''' <summary>
''' Edits the internet and obs fields of the shared row stInternetLinha, starting blank when
''' stInternet.operacao is "I" and prefilled otherwise; confirming writes them back and sets
''' stInternet.confirma.
''' </summary>
Public Class frmCrediarioInternet
    Private Sub frmCrediarioInternet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If stInternet.operacao = "I" Then
            txtInternet.Text = ""
            txtObs.Text = ""
        Else
            txtInternet.Text = stInternetLinha("internet")
            txtObs.Text = stInternetLinha("obs")
        End If
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' An empty address blocks saving and keeps the form open.
        If txtInternet.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Endereço Eletrônico.")
            txtInternet.Focus()
        Else
            stInternetLinha.BeginEdit()
            stInternetLinha("internet") = txtInternet.EditValue
            stInternetLinha("obs") = txtObs.Text
            stInternetLinha.EndEdit()
            ' Set only after a successful write, so cancelling leaves confirma unchanged.
            stInternet.confirma = True
            Me.Dispose()
        End If
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
