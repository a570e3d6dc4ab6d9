Public Class frmCredAnaliseACSP_Detalhe

    Dim tbInfo As New DataTable

    ''' <summary>
    ''' Shows the bureau answer that the caller put in stCrediario.acsp_restricao, with the verdict
    ''' the analysis takes from it.
    ''' </summary>
    Private Sub frmCredAnaliseACSP_Detalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbInfo.Columns.Add("item", GetType(String))
        tbInfo.Columns.Add("valor", GetType(String))
        If valida_retorno_boavista_restricao(stCrediario.acsp_restricao & "") = "S" Then
            tbInfo.Rows.Add("Situação", "Com restrição")
        Else
            tbInfo.Rows.Add("Situação", "Sem restrição")
        End If
        tbInfo.Rows.Add("Restrição", stCrediario.acsp_restricao)
        GridControl1.DataSource = tbInfo
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
