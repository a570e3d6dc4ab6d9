''' <summary>
''' A small choice dialog. The option group starts at 1, and confirm stores its value in
''' stInventario.tipo. Cancel leaves that field unchanged.
''' </summary>
Public Class frmTipoInventario

    Private Sub frmTipoInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optTipo.EditValue = 1
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stInventario.tipo = optTipo.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
