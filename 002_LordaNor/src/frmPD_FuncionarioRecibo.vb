''' <summary>
''' Recibo dos lançamentos carregados em frmPD_Funcionario (descontos já negativos), com o valor
''' líquido do período.
''' </summary>
Public Class frmPD_FuncionarioRecibo

    ''' <summary>
    ''' Holds the net total so the printed title can reuse it without summing again.
    ''' </summary>
    Public wn_total As Decimal

    Private Sub frmPD_FuncionarioRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Recibo - " & stFuncionario.nome
        GridControl1.DataSource = frmPD_Funcionario.tbPD

        wn_total = 0
        For Each dr As DataRow In frmPD_Funcionario.tbPD.Rows
            ' Discounts are already negative, so a plain sum gives the net amount: 2000 and -300
            ' give 1700.
            wn_total += dr.Item("valor")
        Next
        lblTotal.Text = "Valor líquido: R$ " & Format(wn_total, "n2")
    End Sub

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        botao_imprimir(GridControl1, GridView1, Me.Text & " - Período de " & format_data(frmPD_Funcionario.dtInicio.DateTime) & " até " & format_data(frmPD_Funcionario.dtFinal.DateTime) & " - Valor líquido R$ " & Format(wn_total, "n2"), False)
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
