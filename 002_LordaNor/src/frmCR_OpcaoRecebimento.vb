''' <summary>
''' Shows a choice in optOpcao that starts at 1. Confirm copies the chosen value into the shared
''' wn_auxvarint before disposing, while Cancel disposes without touching it.
''' </summary>
Public Class frmCR_OpcaoRecebimento

    Private Sub frmCR_OpcaoRecebimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optOpcao.EditValue = 1
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        wn_auxvarint = optOpcao.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
