''' <summary>
''' Each button writes a code to the shared stRepositorioXML.opcoesstatus and closes the form:
''' cmdPendente writes 1, cmdIgnorar 3, cmdRecusar 4, and cmdSair 0.
''' </summary>
Public Class frmCompraXML_StatusEscolher
    Private Sub cmdPendente_Click(sender As Object, e As EventArgs) Handles cmdPendente.Click
        stRepositorioXML.opcoesstatus = 1
        Me.Dispose()
    End Sub

    Private Sub cmdIgnorar_Click(sender As Object, e As EventArgs) Handles cmdIgnorar.Click
        stRepositorioXML.opcoesstatus = 3
        Me.Dispose()
    End Sub

    Private Sub cmdRecusar_Click(sender As Object, e As EventArgs) Handles cmdRecusar.Click
        stRepositorioXML.opcoesstatus = 4
        Me.Dispose()
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        ' Exiting writes 0, which sets it apart from the three button codes; 2 is never written
        ' here.
        stRepositorioXML.opcoesstatus = 0
        Me.Dispose()
    End Sub
End Class
