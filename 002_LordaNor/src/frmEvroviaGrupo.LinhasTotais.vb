' Derives and totals comparison figures for the rows of the "grupocategoria" table, which
' GridView1 displays. acrescentar_valor sets or adds to one cell of a row. eliminar_linhas_vazias
' then drops rows whose values are all zero and computes margins, differences and order totals
' from those cells, so derived columns reflect only values written before it runs. The grid's
' custom total summaries recompute the margin columns from other columns' totals. Two buttons
' close the form and print the grid with a titled header.
Imports System.Drawing.Imaging
Imports DevExpress.Data
Imports DevExpress.Export
Imports DevExpress.Memory.Internal.Diagnostics
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraPdfViewer

Partial Public Class frmEvroviaGrupo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows are addressed by index. With wl_somar True the amount is added to the current cell, so
    ''' 100 plus 25 gives 125. Otherwise the cell is overwritten. The function always returns True.
    ''' </summary>
    Public Function acrescentar_valor(wn_linha As Integer, wc_coluna As String, wl_somar As Boolean, wn_valor As Decimal) As Boolean
        With ds.Tables("grupocategoria").Rows(wn_linha)
            If wl_somar = True Then
                .Item(wc_coluna) += wn_valor
            Else
                .Item(wc_coluna) = wn_valor
            End If
        End With

        Return True
    End Function

    Public Function eliminar_linhas_vazias() As Boolean
        ' The loop runs from the last row to the first, so deleting a row never shifts the index
        ' of rows still to be visited.
        For i = ds.Tables("grupocategoria").Rows.Count - 1 To 0 Step -1
            With ds.Tables("grupocategoria").Rows(i)
                ' A row is removed only when all eight sales, stock-cost and order values are
                ' zero. Quantity columns are not checked.
                If .Item("vanterior") = 0 And .Item("vatual") = 0 And .Item("eanteriorcusto") = 0 And .Item("eatualcusto") = 0 And .Item("pedanterior") = 0 And .Item("pedatual") = 0 And .Item("pedposterior") = 0 And .Item("pedfuturo") = 0 Then
                    .Delete()
                Else
                    ' Each margin is left untouched when its divisor is zero. For example,
                    ' vanterior 200 and custoanterior 150 give pant1 = (50 / 200) * 100 = 25.
                    If .Item("vanterior") <> 0 Then .Item("pant1") = ((.Item("vanterior") - .Item("custoanterior")) / .Item("vanterior")) * 100
                    If .Item("vatual") <> 0 Then .Item("patu1") = ((.Item("vatual") - .Item("custoatual")) / .Item("vatual")) * 100
                    ' Differences are current minus previous, so a negative value means a drop.
                    .Item("dif1") = .Item("vatual") - .Item("vanterior")
                    .Item("dif3") = .Item("qtdatual") - .Item("qtdanterior")
                    ' This is the stock margin per unit, not a percentage. For example, venda 500,
                    ' custo 300 and quantity 40 give 5.
                    If .Item("qtdestoqueanterior") <> 0 Then .Item("pant2") = (.Item("eanteriorvenda") - .Item("eanteriorcusto")) / .Item("qtdestoqueanterior")
                    If .Item("qtdestoqueatual") <> 0 Then .Item("patu2") = (.Item("eatualvenda") - .Item("eatualcusto")) / .Item("qtdestoqueatual")
                    .Item("dif2") = .Item("eatualcusto") - .Item("eanteriorcusto")
                    .Item("dif4") = .Item("qtdestoqueatual") - .Item("qtdestoqueanterior")

                    ' The order total sums four order buckets; pedtotalqtd sums the matching
                    ' quantities.
                    .Item("pedtotal") = .Item("pedanterior") + .Item("pedatual") + .Item("pedposterior") + .Item("pedfuturo")
                    .Item("pedtotalqtd") = .Item("pedanteriorqtd") + .Item("pedatualqtd") + .Item("pedposteriorqtd") + .Item("pedfuturoqtd")
                End If
            End With
        Next
        ' AcceptChanges commits the deletions, so deleted rows leave the table and the remaining
        ' edits are no longer pending.
        ds.Tables("grupocategoria").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Total summaries tagged 1, 2, 5 and 6 are built from the totals of other columns rather than
    ''' by summing row percentages. Calculate runs once per row but writes the same result each
    ''' time, and Finalize publishes it. For example, totals of 1000 sales and 800 cost give 20.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        If e.IsTotalSummary Then
            ' Any other tag is ignored here.
            Select Case Convert.ToInt32(e.Item.Tag)
                Case 1
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totpant1 = 0
                        Case CustomSummaryProcess.Calculate
                            ' When the sales total is zero the value stays 0 from Start, which
                            ' avoids a division by zero.
                            If GridView1.Columns("vanterior").SummaryItem.SummaryValue <> 0 Then totpant1 = ((GridView1.Columns("vanterior").SummaryItem.SummaryValue - GridView1.Columns("custoanterior").SummaryItem.SummaryValue) / GridView1.Columns("vanterior").SummaryItem.SummaryValue) * 100
                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpant1
                    End Select
                Case 2
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totpatu1 = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns("vatual").SummaryItem.SummaryValue <> 0 Then totpatu1 = ((GridView1.Columns("vatual").SummaryItem.SummaryValue - GridView1.Columns("custoatual").SummaryItem.SummaryValue) / GridView1.Columns("vatual").SummaryItem.SummaryValue) * 100
                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpatu1
                    End Select
                Case 5
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totpant2 = 0
                        Case CustomSummaryProcess.Calculate
                            ' This matches the per-row pant2 rule, applied to column totals.
                            If GridView1.Columns("qtdestoqueanterior").SummaryItem.SummaryValue <> 0 Then totpant2 = (GridView1.Columns("eanteriorvenda").SummaryItem.SummaryValue - GridView1.Columns("eanteriorcusto").SummaryItem.SummaryValue) / GridView1.Columns("qtdestoqueanterior").SummaryItem.SummaryValue
                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpant2
                    End Select
                Case 6
                    Select Case e.SummaryProcess
                        Case CustomSummaryProcess.Start
                            totpatu2 = 0
                        Case CustomSummaryProcess.Calculate
                            If GridView1.Columns("qtdestoqueatual").SummaryItem.SummaryValue <> 0 Then totpatu2 = (GridView1.Columns("eatualvenda").SummaryItem.SummaryValue - GridView1.Columns("eatualcusto").SummaryItem.SummaryValue) / GridView1.Columns("qtdestoqueatual").SummaryItem.SummaryValue
                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpatu2
                    End Select
            End Select
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' With print styles off, the printout uses the grid's on-screen appearance.
        GridView1.OptionsPrint.UsePrintStyles = False
        Dim wn_titulo As String = frmInicial.lblNomeRede.Text

        ' Any other wn_tipoatual value leaves the title as the network name alone.
        Select Case wn_tipoatual
            Case 1
                wn_titulo += vbCrLf & "Grupo por Valor"
            Case 2
                wn_titulo += vbCrLf & "Grupo por Qtde"
            Case 3
                wn_titulo += vbCrLf & "Grupo Customizado"
        End Select

        ' The comparison period is printed before the current period, both as short dates.
        wn_titulo += "  -  Movimento: (" & Format(dtInicioCompara.DateTime, "d") & " | " & Format(dtFinalCompara.DateTime, "d") & "  -  " & Format(dtInicio.DateTime, "d") & " | " & Format(dtFinal.DateTime, "d") & ")"

        ImpressaoDev.botao_imprimir(GridControl1, GridView1, wn_titulo, True)
    End Sub


End Class
