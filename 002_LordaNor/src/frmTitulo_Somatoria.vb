''' <summary>
''' Sums the original, discount and interest amounts of the rows selected in frmTitulo_Pagar's grid
''' when the form loads, and shows them with the resulting paid total. It reads frmTitulo_Pagar's
''' default instance and its tbTitulo table.
''' </summary>
Public Class frmTitulo_Somatoria

    Private Sub frmTitulo_Somatoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call valores_cabecalho()
    End Sub

    Function valores_cabecalho() As Boolean
        Dim nCont As Integer = 0
        Dim nTota1 As Decimal = 0
        Dim nTota2 As Decimal = 0
        Dim nTota3 As Decimal = 0
        For nCont = 0 To frmTitulo_Pagar.GridView1.RowCount - 1
            If frmTitulo_Pagar.GridView1.IsRowSelected(nCont) Then
                ' GetDataSourceRowIndex maps the visible grid position to the table row, so
                ' sorting or filtering the grid still picks the right record.
                Dim row As DataRow = frmTitulo_Pagar.tbTitulo.Rows(frmTitulo_Pagar.GridView1.GetDataSourceRowIndex(nCont))
                nTota1 += row("vloriginal")
                nTota2 += row("vldesconto")
                nTota3 += row("vljuros")
                row = Nothing
            End If
        Next
        lblOriginal.Text = Format(nTota1, "n2")
        lblDesconto.Text = Format(nTota2, "n2")
        lblJuros.Text = Format(nTota3, "n2")
        ' Paid equals original minus discount plus interest, for example 100 - 10 + 5 = 95.00.
        lblPago.Text = Format((nTota1 - nTota2 + nTota3), "n2")
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
