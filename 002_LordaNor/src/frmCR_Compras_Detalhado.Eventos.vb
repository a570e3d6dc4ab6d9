Partial Public Class frmCR_Compras_Detalhado

    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        ' 1 filters by the order's emission date, 2 by its delivery date.
        If optData.EditValue = 1 Then
            fraPeriodo.Text = "Período de Emissão"
        Else
            fraPeriodo.Text = "Período de Entrega"
        End If
    End Sub

    ''' <summary>
    ''' Only total summaries are handled, and each one is picked by its field name, so every total
    ''' summary item in GridView1 must be a GridColumnSummaryItem or the cast throws.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ' Markup and payment term are averaged by quantity, not by row.
        If Not e.IsTotalSummary Then Exit Sub
        Select Case CType(e.Item, DevExpress.XtraGrid.GridColumnSummaryItem).FieldName
            Case "markup"
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        ' Start clears the running totals so a recalculation does not add onto the
                        ' last pass.
                        totmarkup = 0
                        totmargem = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' The sale value and the cost value are both weighted by quantity, so each
                        ' row counts once per unit.
                        totmarkup += GridView1.GetRowCellValue(e.RowHandle, "precovenda") * GridView1.GetRowCellValue(e.RowHandle, "qtde_total")
                        totmargem += GridView1.GetRowCellValue(e.RowHandle, "precocusto") * GridView1.GetRowCellValue(e.RowHandle, "qtde_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        ' Example: price 20 and cost 10 on 10 units plus price 30 and cost 20 on 5
                        ' units give 350 / 200 = 1.75. A zero cost total shows 0.
                        If totmargem <> 0 Then e.TotalValue = Math.Round(totmarkup / totmargem, 2) Else e.TotalValue = 0
                End Select
            Case "mediarecebimento"
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        totprazo = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Each row's term is weighted by its quantity, so the total is a per-unit
                        ' average.
                        totprazo += GridView1.GetRowCellValue(e.RowHandle, "mediarecebimento") * GridView1.GetRowCellValue(e.RowHandle, "qtde_total")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        ' The divisor is the qtde_total column's own total. Example: 30 days on 10
                        ' units and 60 days on 5 units give (300 + 300) / 15 = 40. A zero quantity
                        ' total shows 0.
                        If GridView1.Columns("qtde_total").SummaryItem.SummaryValue <> 0 Then
                            e.TotalValue = Math.Round(totprazo / GridView1.Columns("qtde_total").SummaryItem.SummaryValue, 2)
                        Else
                            e.TotalValue = 0
                        End If
                End Select
        End Select
    End Sub

    Private Sub navRecebimento_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecebimento.LinkClicked
        ' Stops when no valid row is focused, before any table row is read.
        If Not linha_valida(GridView1) Then Exit Sub
        ' stModelo and wc_nomeform are set before the dialog is shown, so they hold this row and
        ' this form's name when it opens.
        With tbRecebimento_detalhado.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo_modelo")
            stModelo.descr_modelo = .Item("modelo_descricao")
            stModelo.descr_marca = .Item("marca_descricao")
            stModelo.descr_genero = .Item("genero_descricao")
        End With
        wc_nomeform = Me.Name
        frmEstoqueRecebimentos.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form; it is not hidden for reuse.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under the form's Name, so renaming the form leaves saved layouts
        ' behind.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
