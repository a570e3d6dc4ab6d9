''' <summary>
''' Binds the grid to frmPD_Funcionario.tbParcelasVM and builds its columns from that table on load.
''' Confirming sets stFuncionario.confirma to True and disposes the form, while cancelling disposes
''' it and leaves the flag unchanged.
''' </summary>
Public Class frmMostrarParcelasVM

    Private Sub frmMostrarParcelasVM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.DataSource = frmPD_Funcionario.tbParcelasVM
        GridView1.PopulateColumns()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        stFuncionario.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
