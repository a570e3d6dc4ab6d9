' Shows the overtime rows of the employee selected in frmConsultaHoraExtra's grid, so that form
' must be open with a row selected when this one loads. It filters a copy of that form's table and
' binds the copy to the grid.
Imports DevExpress.XtraNavBar
Public Class frmConsultaHoraExtraDetalhe
    Dim tb As New DataTable
    Private Sub frmConsultaHoraExtraDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The copy lets rows be deleted without changing the source form's table.
        tb = frmConsultaHoraExtra.tbHrExtra.Copy
        Me.lblMes.Text = frmConsultaHoraExtra.cmbMes.Text
        Me.lblAno.Text = frmConsultaHoraExtra.cmbAno.Text
        Me.lblFuncionario.Text = frmConsultaHoraExtra.DsFolha.consulta_horaextra.Rows(wn_linhadev(frmConsultaHoraExtra.GridView1))("nome")
        Dim i, funcao As Integer
        funcao = frmConsultaHoraExtra.DsFolha.consulta_horaextra.Rows(wn_linhadev(frmConsultaHoraExtra.GridView1))("codfunc")
        ' Runs backwards so a row removed by Delete does not shift the rows still to be checked.
        For i = tb.Rows.Count - 1 To 0 Step -1
            If tb.Rows(i)("codfunc") <> funcao Then tb.Rows(i).Delete()
        Next
        ' Commits the deletions so only this employee's rows are bound.
        tb.AcceptChanges()
        Me.FunchrextraBindingSource.DataSource = tb
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title is built from the employee, month and year labels set at load.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Hora Extra Funcionário: " + Me.lblFuncionario.Text + " - " + Me.lblMes.Text + "/" + Me.lblAno.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
