''' <summary>
''' Shows an email list taken from whichever form is named in the shared wc_nomeform value, lets the
''' user copy it to the clipboard, and disposes itself after copying or on exit.
''' </summary>
Public Class frmListaEmail

    Private Sub frmListaEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any other form name leaves the memo empty.
        Select Case VariaveisPublicas.wc_nomeform
            Case "frmClientesPerfil"
                Me.MemoEdit1.Text = frmClientesPerfil.wc_listaemail
            Case "frmClientesRFV"
                Me.MemoEdit1.Text = frmClientesRFV.wc_listaemail
        End Select
    End Sub

    Private Sub navCopiar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCopiar.LinkClicked
        ' An empty memo clears the clipboard instead of calling SetText with an empty string.
        If Me.MemoEdit1.Text = "" Then My.Computer.Clipboard.Clear() Else My.Computer.Clipboard.SetText(Me.MemoEdit1.Text)

        Call mensagem("Copiar Lista", "Lista copiada com sucesso.")

        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
