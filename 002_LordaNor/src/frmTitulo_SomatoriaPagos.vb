''' <summary>
''' Totals the original, discount, interest and paid amounts of the rows selected in
''' frmTitulo_Pagos's grid and shows each as a two-decimal number. The totals are computed once,
''' when the form loads. Each selected grid position is converted to its data source row index
''' before reading tbTitulo, so the totals come from the matching table rows. The cancel button
''' disposes the form.
''' </summary>
Public Class frmTitulo_SomatoriaPagos

    Private Sub frmTitulo_SomatoriaPagos_Load(sender As Object, e As EventArgs) Handles Me.Load
        valores_cabecalho()
    End Sub

    Function valores_cabecalho() As Boolean
        Dim tot_original As Decimal = 0
        Dim tot_desconto As Decimal = 0
        Dim tot_juros As Decimal = 0
        Dim tot_pago As Decimal = 0

        For n As Integer = 0 To frmTitulo_Pagos.GridView1.RowCount - 1
            If frmTitulo_Pagos.GridView1.IsRowSelected(n) Then
                Dim dr As DataRow = frmTitulo_Pagos.tbTitulo.Rows(frmTitulo_Pagos.GridView1.GetDataSourceRowIndex(n))

                tot_original += dr("vloriginal")
                tot_desconto += dr("vldesconto")
                tot_juros += dr("vljuros")
                tot_pago += dr("vlpago")

                dr = Nothing
            End If
        Next

        lblOriginal.Text = Format(tot_original, "n2")
        lblDesconto.Text = Format(tot_desconto, "n2")
        lblJuros.Text = Format(tot_juros, "n2")
        lblPago.Text = Format(tot_pago, "n2")


        Return True

    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
