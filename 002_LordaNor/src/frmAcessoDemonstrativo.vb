Imports DevExpress.XtraEditors

''' <summary>
''' The form reports its result only through the shared VariaveisPublicas.stConexaoVelmerex fields:
''' confirma tells whether a choice was made and registro holds which one.
''' </summary>
Public Class frmAcessoDemonstrativo

    Private Sub frmAcessoClientesVelmerex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Resets tipoconexao to 0 every time the form loads.
        VariaveisPublicas.stConexaoVelmerex.tipoconexao = 0

    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click

        VariaveisPublicas.stConexaoVelmerex.confirma = True
        ' Both confirming buttons store a fixed registro value, then dispose the form so it closes
        ' right after the choice.
        VariaveisPublicas.stConexaoVelmerex.registro = 2048620

        Me.Dispose()

    End Sub

    Private Sub SimpleButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton18.Click

        VariaveisPublicas.stConexaoVelmerex.confirma = True
        VariaveisPublicas.stConexaoVelmerex.registro = 2054000

        Me.Dispose()

    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click

        ' Cancelling clears only confirma and leaves registro as it was.
        VariaveisPublicas.stConexaoVelmerex.confirma = False

        Me.Dispose()

    End Sub

End Class
