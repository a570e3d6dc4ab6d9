''' <summary>
''' A small choice dialog. The option group starts at 1, and confirm stores its value in
''' stFormulario.TipoExportarGridSelecao. Cancel leaves that field unchanged.
''' </summary>
Public Class frmTipoImpressao

    Private Sub frmTipoImpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        optTipo.EditValue = 1
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stFormulario.TipoExportarGridSelecao = optTipo.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
