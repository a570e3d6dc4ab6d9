Public Class frmPD_FuncionarioRecibo

    Private Sub frmPD_FuncionarioRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Recibo - " & stFuncionario.nome
        GridControl1.DataSource = frmPD_Funcionario.tbPD
        GridView1.PopulateColumns()
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, Me.Text, False)
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
