' Builds the per-group-and-category comparison grid of this form: current and previous sales,
' stock at two points, and orders in four periods, with margins and differences derived from them.
' preencher_colunas copies figures from the source tables of the DataSet ds into the matching rows
' of its grupocategoria table, locating each row with retornar_linha_tabela and writing through
' acrescentar_valor. eliminar_linhas_vazias reads those same columns, so it gives meaningful
' results only after preencher_colunas has run; it then drops rows with no figures and derives
' percentage, per-unit and difference columns. The GridView1 summary handler recomputes the same
' ratios for the footer and for each group.
Partial Public Class frmEvrovia
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies each source table into grupocategoria. Every cod_grupo/cod_categoria pair in a source
    ''' table must already exist as a grupocategoria row, because the looked-up index is used
    ''' directly as a row index. The function always returns True.
    ''' </summary>
    Public Function preencher_colunas() As Boolean
        Dim wn_linha As Integer = -1


        ' Sales for the current period fill the "atual" value, quantity and cost columns.
        For w As Integer = 0 To ds.Tables("vendasatual").Rows.Count - 1
            Dim linha As DataRow = ds.Tables("vendasatual").Rows(w)
            wn_linha = retornar_linha_tabela(linha("cod_grupo"), linha("cod_categoria"))
            ' Passing False makes acrescentar_valor overwrite rather than add. If a source table
            ' holds two rows for the same group and category, with sales of 100 and then 40, the
            ' column ends at 40, not 140.
            Call acrescentar_valor(wn_linha, "vatual", False, linha("valorvenda"))
            Call acrescentar_valor(wn_linha, "qtdatual", False, linha("qtdvendida"))
            Call acrescentar_valor(wn_linha, "custoatual", False, linha("custototal"))
        Next

        ' Sales for the previous period fill the matching "anterior" columns in the same way.
        For w As Integer = 0 To ds.Tables("vendasanterior").Rows.Count - 1
            Dim linha As DataRow = ds.Tables("vendasanterior").Rows(w)
            wn_linha = retornar_linha_tabela(linha("cod_grupo"), linha("cod_categoria"))
            Call acrescentar_valor(wn_linha, "vanterior", False, linha("valorvenda"))
            Call acrescentar_valor(wn_linha, "qtdanterior", False, linha("qtdvendida"))
            Call acrescentar_valor(wn_linha, "custoanterior", False, linha("custototal"))
        Next

        ' Today's stock is written into three sets of columns at once: the "hoje" set, the "atual"
        ' set and the "anterior" set. The two loops that follow subtract movements from the atual
        ' and anterior sets, so this loop must run before them, or its overwrite would erase those
        ' subtractions.
        For w As Integer = 0 To ds.Tables("estoqueatual").Rows.Count - 1
            Dim linha As DataRow = ds.Tables("estoqueatual").Rows(w)
            wn_linha = retornar_linha_tabela(linha("cod_grupo"), linha("cod_categoria"))
            Call acrescentar_valor(wn_linha, "custoestoquehoje", False, linha("totalcusto"))
            Call acrescentar_valor(wn_linha, "qtdestoquehoje", False, linha("totalquantidade"))
            Call acrescentar_valor(wn_linha, "eatualcusto", False, linha("totalcusto"))
            Call acrescentar_valor(wn_linha, "qtdestoqueatual", False, linha("totalquantidade"))
            Call acrescentar_valor(wn_linha, "eanteriorcusto", False, linha("totalcusto"))
            Call acrescentar_valor(wn_linha, "qtdestoqueanterior", False, linha("totalquantidade"))
            Call acrescentar_valor(wn_linha, "eanteriorvenda", False, linha("totalvenda"))
            Call acrescentar_valor(wn_linha, "eatualvenda", False, linha("totalvenda"))
            Call acrescentar_valor(wn_linha, "ehojevenda", False, linha("totalvenda"))
        Next

        ' Subtracts the estoquecc1 movements from the "atual" stock set, leaving the stock
        ' position at the current reference point.
        For w As Integer = 0 To ds.Tables("estoquecc1").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("estoquecc1").Rows(w)("cod_grupo"), ds.Tables("estoquecc1").Rows(w)("cod_categoria"))
            ' The stock columns were already filled by the estoqueatual loop. This subtraction
            ' therefore starts from today's stock for the same group and category.
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            ' Example: today's stock cost is 5000 and estoquecc1 has a row with valorcusto 1200
            ' for this row, so eatualcusto becomes 3800. Several estoquecc1 rows for the same pair
            ' each subtract in turn.
            linha("eatualcusto") -= ds.Tables("estoquecc1").Rows(w)("valorcusto")
            linha("qtdestoqueatual") -= ds.Tables("estoquecc1").Rows(w)("quantidade")
            linha("eatualvenda") -= ds.Tables("estoquecc1").Rows(w)("valorvenda")
        Next

        ' Same subtraction, using estoquecc2, against the "anterior" stock set. The two results
        ' differ only in which table was subtracted from the same starting stock.
        For w As Integer = 0 To ds.Tables("estoquecc2").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("estoquecc2").Rows(w)("cod_grupo"), ds.Tables("estoquecc2").Rows(w)("cod_categoria"))
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            linha("eanteriorcusto") -= ds.Tables("estoquecc2").Rows(w)("valorcusto")
            linha("qtdestoqueanterior") -= ds.Tables("estoquecc2").Rows(w)("quantidade")
            linha("eanteriorvenda") -= ds.Tables("estoquecc2").Rows(w)("valorvenda")
        Next

        ' Order totals are assigned directly to the row, with no call to acrescentar_valor. The
        ' last source row for a pair wins, just as with the overwrite mode above.
        For w As Integer = 0 To ds.Tables("tpedanterior").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("tpedanterior").Rows(w)("cod_grupo"), ds.Tables("tpedanterior").Rows(w)("cod_categoria"))
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            linha("pedanterior") = ds.Tables("tpedanterior").Rows(w)("totalpedido")
            linha("pedanteriorqtd") = ds.Tables("tpedanterior").Rows(w)("totalpedidoqtd")
        Next

        For w As Integer = 0 To ds.Tables("tpedatual").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("tpedatual").Rows(w)("cod_grupo"), ds.Tables("tpedatual").Rows(w)("cod_categoria"))
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            linha("pedatual") = ds.Tables("tpedatual").Rows(w)("totalpedido")
            linha("pedatualqtd") = ds.Tables("tpedatual").Rows(w)("totalpedidoqtd")
        Next

        For w As Integer = 0 To ds.Tables("tpedposterior").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("tpedposterior").Rows(w)("cod_grupo"), ds.Tables("tpedposterior").Rows(w)("cod_categoria"))
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            linha("pedposterior") = ds.Tables("tpedposterior").Rows(w)("totalpedido")
            linha("pedposteriorqtd") = ds.Tables("tpedposterior").Rows(w)("totalpedidoqtd")
        Next

        For w As Integer = 0 To ds.Tables("tpedfuturo").Rows.Count - 1
            wn_linha = retornar_linha_tabela(ds.Tables("tpedfuturo").Rows(w)("cod_grupo"), ds.Tables("tpedfuturo").Rows(w)("cod_categoria"))
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
            linha("pedfuturo") = ds.Tables("tpedfuturo").Rows(w)("totalpedido")
            linha("pedfuturoqtd") = ds.Tables("tpedfuturo").Rows(w)("totalpedidoqtd")
        Next

        ' Assigning the function name sets the return value. There is no failure path, so the
        ' result is always True.
        preencher_colunas = True
    End Function

    ''' <summary>
    ''' Linear scan of grupocategoria for the first row whose grupo and categoria equal the
    ''' arguments. It returns that zero-based index, or -1 when no row matches. Each call is linear
    ''' in the table size, so preencher_colunas costs source rows times grupocategoria rows.
    ''' </summary>
    Public Function retornar_linha_tabela(wn_grupo As Integer, wn_categoria As Integer) As Integer
        Dim wn_linha As Integer = -1
        For w As Integer = 0 To ds.Tables("grupocategoria").Rows.Count - 1
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(w)
            ' And evaluates both comparisons every time. Exit For then stops at the first match,
            ' so if duplicate pairs exist, only the earliest row ever receives values.
            If linha("grupo") = wn_grupo And linha("categoria") = wn_categoria Then
                wn_linha = w
                Exit For
            End If
        Next
        retornar_linha_tabela = wn_linha
    End Function

    ''' <summary>
    ''' Writes wn_valor into column wc_coluna of the grupocategoria row at index wn_linha. When
    ''' wl_somar is True the value is added to what is already there, otherwise it replaces it. The
    ''' index must be a valid row; -1 from a failed lookup is not handled here.
    ''' </summary>
    Public Function acrescentar_valor(wn_linha As Integer, wc_coluna As String, wl_somar As Boolean, wn_valor As Decimal) As Boolean
        Dim linha As DataRow = ds.Tables("grupocategoria").Rows(wn_linha)
        If wl_somar = True Then
            ' Accumulation uses late-bound +=, so the column must already hold a number for the
            ' sum to start from.
            linha(wc_coluna) += wn_valor
        Else
            linha(wc_coluna) = wn_valor
        End If
        acrescentar_valor = True
    End Function

    ''' <summary>
    ''' Removes grupocategoria rows that have no sales, stock cost or orders, then fills the derived
    ''' columns of the remaining rows. Always returns True.
    ''' </summary>
    Public Function eliminar_linhas_vazias() As Boolean
        ' Walks from the last row to the first, so deleting a row never shifts the index of a row
        ' that has not been visited yet.
        For w As Integer = ds.Tables("grupocategoria").Rows.Count - 1 To 0 Step -1
            Dim linha As DataRow = ds.Tables("grupocategoria").Rows(w)
            ' Only these eight value columns decide emptiness. A row whose only nonzero figures
            ' are quantities is still deleted.
            If linha("vanterior") = 0 And linha("vatual") = 0 And linha("eanteriorcusto") = 0 And linha("eatualcusto") = 0 And linha("pedanterior") = 0 And linha("pedatual") = 0 And linha("pedposterior") = 0 And linha("pedfuturo") = 0 Then
                ' Delete only marks the row. The AcceptChanges call after the loop removes it from
                ' the table.
                linha.Delete()
            Else
                If linha("vanterior") <> 0 Then
                    ' Gross margin as a percentage of sales: with vanterior 200 and custoanterior
                    ' 150, pant1 = (200 - 150) / 200 * 100 = 25. When vanterior is 0 the division
                    ' is skipped and pant1 keeps whatever it held before.
                    linha("pant1") = ((linha("vanterior") - linha("custoanterior")) / linha("vanterior")) * 100
                End If
                If linha("vatual") <> 0 Then
                    linha("patu1") = ((linha("vatual") - linha("custoatual")) / linha("vatual")) * 100
                End If
                linha("dif1") = linha("vatual") - linha("vanterior")
                linha("dif3") = linha("qtdatual") - linha("qtdanterior")
                If linha("qtdestoqueanterior") <> 0 Then
                    ' Per-unit margin of the stock: with eanteriorvenda 1000, eanteriorcusto 700
                    ' and qtdestoqueanterior 60, pant2 = 300 / 60 = 5. A zero quantity leaves
                    ' pant2 unchanged instead of dividing.
                    linha("pant2") = (linha("eanteriorvenda") - linha("eanteriorcusto")) / linha("qtdestoqueanterior")
                End If
                If linha("qtdestoqueatual") <> 0 Then
                    linha("patu2") = (linha("eatualvenda") - linha("eatualcusto")) / linha("qtdestoqueatual")
                End If
                ' The stock differences run current minus previous, matching dif1 and dif3 for
                ' sales.
                linha("dif2") = linha("eatualcusto") - linha("eanteriorcusto")
                linha("dif4") = linha("qtdestoqueatual") - linha("qtdestoqueanterior")
                ' The order totals add all four periods, both in value and in quantity.
                linha("pedtotal") = linha("pedanterior") + linha("pedatual") + linha("pedposterior") + linha("pedfuturo")
                linha("pedtotalqtd") = linha("pedanteriorqtd") + linha("pedatualqtd") + linha("pedposteriorqtd") + linha("pedfuturoqtd")
            End If
        Next
        ' Commits the pending deletions and edits, so the bound grid sees only the surviving rows
        ' with no pending changes.
        ds.Tables("grupocategoria").AcceptChanges()
        eliminar_linhas_vazias = True
    End Function


    ''' <summary>
    ''' Supplies the custom footer and group summaries of GridView1. Each summary item is selected
    ''' by the number stored in its Tag. Tags 1, 2, 5 and 6 are total summaries; tags 3, 4, 7 and 8
    ''' are group summaries. Each one reproduces the per-row ratio from eliminar_linhas_vazias, but
    ''' applied to summed figures rather than averaged row results.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate

        If e.IsTotalSummary Then
            Select Case Convert.ToInt32(e.Item.Tag)
                Case 1 ' CALCULO DA MARGEM
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            ' Start resets the form-level accumulator, so a value left over from
                            ' an earlier pass cannot leak into this one.
                            totpant1 = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' Instead of accumulating rows, each Calculate call recomputes the
                            ' margin from the footer summaries of the value and cost columns.
                            ' Every row yields the same result, and the zero check leaves the
                            ' reset 0 in place when total sales are 0.
                            If GridView1.Columns("vanterior").SummaryItem.SummaryValue <> 0 Then
                                totpant1 = ((GridView1.Columns("vanterior").SummaryItem.SummaryValue - GridView1.Columns("custoanterior").SummaryItem.SummaryValue) / GridView1.Columns("vanterior").SummaryItem.SummaryValue) * 100
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            ' Finalize publishes the last computed ratio as the footer value.
                            e.TotalValue = totpant1
                    End Select
                Case 2 ' CALCULO DA MARGEM
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totpatu1 = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If GridView1.Columns("vatual").SummaryItem.SummaryValue <> 0 Then
                                totpatu1 = ((GridView1.Columns("vatual").SummaryItem.SummaryValue - GridView1.Columns("custoatual").SummaryItem.SummaryValue) / GridView1.Columns("vatual").SummaryItem.SummaryValue) * 100
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totpatu1
                    End Select
                Case 5
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totpant2 = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' Same pattern as tags 1 and 2, but producing the per-unit stock
                            ' margin: total stock sales minus total stock cost, divided by total
                            ' stock quantity.
                            If GridView1.Columns("qtdestoqueanterior").SummaryItem.SummaryValue <> 0 Then
                                totpant2 = (GridView1.Columns("eanteriorvenda").SummaryItem.SummaryValue - GridView1.Columns("eanteriorcusto").SummaryItem.SummaryValue) / GridView1.Columns("qtdestoqueanterior").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totpant2
                    End Select

                Case 6
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totpatu2 = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If GridView1.Columns("qtdestoqueatual").SummaryItem.SummaryValue <> 0 Then
                                totpatu2 = (GridView1.Columns("eatualvenda").SummaryItem.SummaryValue - GridView1.Columns("eatualcusto").SummaryItem.SummaryValue) / GridView1.Columns("qtdestoqueatual").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totpatu2
                    End Select
            End Select
        End If

        ' Group summaries do nothing in Start and Calculate. At Finalize they read sibling group
        ' summary items of the same group row and combine them.
        If e.IsGroupSummary Then
            Select Case Convert.ToInt32(e.Item.Tag)
                Case 3
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            Dim wn_vanterior, wn_custoanterior, wn_marganterior As Decimal

                            ' The sibling items are picked by fixed position in GroupSummary (0
                            ' and 14 here). Reordering, adding or removing group summary items in
                            ' the designer changes which figures these reads return.
                            wn_vanterior = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(0), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_custoanterior = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(14), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_marganterior = 0
                            ' A group with zero sales reports a 0 margin instead of dividing by
                            ' zero.
                            If wn_vanterior <> 0 Then
                                wn_marganterior = ((wn_vanterior - wn_custoanterior) / wn_vanterior) * 100
                            End If
                            e.TotalValue = wn_marganterior
                    End Select
                Case 4
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            Dim wn_vatual, wn_custoatual, wn_margatual As Decimal

                            ' Positions 1 and 12 supply the current sales and cost sums for the
                            ' current-period margin, computed the same way as tag 3.
                            wn_vatual = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(1), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_custoatual = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(12), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_margatual = 0
                            If wn_vatual <> 0 Then
                                wn_margatual = ((wn_vatual - wn_custoatual) / wn_vatual) * 100
                            End If
                            e.TotalValue = wn_margatual

                    End Select

                Case 7 'estoque anterior
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            Dim wn_eanteriorvenda, wn_qtdeanterior, wn_eanteriorcusto, wn_marganterior As Decimal

                            ' Positions 22, 20 and 3 supply stock sales, quantity and cost. They
                            ' must refer to the "anterior" stock columns for this per-unit margin
                            ' to match pant2.
                            wn_eanteriorvenda = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(22), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_qtdeanterior = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(20), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_eanteriorcusto = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(3), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_marganterior = 0
                            ' A zero stock quantity in the group yields 0 rather than a division
                            ' error.
                            If wn_qtdeanterior <> 0 Then
                                wn_marganterior = (wn_eanteriorvenda - wn_eanteriorcusto) / wn_qtdeanterior
                            End If
                            e.TotalValue = wn_marganterior
                    End Select
                Case 8 'estoque atual
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            Dim wn_eatualvenda, wn_qtdeatual, wn_eatualcusto, wn_margatual As Decimal

                            ' Positions 23, 19 and 4 supply the "atual" stock sales, quantity and
                            ' cost for the tag 8 per-unit margin.
                            wn_eatualvenda = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(23), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_qtdeatual = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(19), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_eatualcusto = GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(TryCast(GridView1.GroupSummary, DevExpress.XtraGrid.GridSummaryItemCollection)(4), DevExpress.XtraGrid.GridGroupSummaryItem))
                            wn_margatual = 0
                            If wn_qtdeatual <> 0 Then
                                wn_margatual = (wn_eatualvenda - wn_eatualcusto) / wn_qtdeatual
                            End If
                            e.TotalValue = wn_margatual
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Closes the form by disposing it, which also releases its controls and grid.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the grid under a header with three parts: the network name, a subtitle for the report
    ''' type, and both date ranges.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim wc_cabecalho As String
        ' With print styles off, the printout uses the view's own appearance settings.
        GridView1.OptionsPrint.UsePrintStyles = False
        wc_cabecalho = frmInicial.lblNomeRede.Text
        ' Only tipo values 1, 2 and 3 add a subtitle line. Any other value leaves just the network
        ' name before the dates.
        Select Case wn_tipoatual
            Case 1
                wc_cabecalho += vbCrLf + "Categoria por Valor"
            Case 2
                wc_cabecalho += vbCrLf + "Categoria por Qtde"
            Case 3
                wc_cabecalho += vbCrLf + "Categoria Customizado"
        End Select
        ' The comparison range is printed first and the main range second, each as start | end in
        ' the short date format of the current culture.
        wc_cabecalho += "  -  Movimento: (" + Format(dtInicioCompara.DateTime, "d") + " | " + Format(dtFinalCompara.DateTime, "d") + "  -  " + Format(dtInicio.DateTime, "d") + " | " + Format(dtFinal.DateTime, "d") + ")"
        ' The finished header, the grid control and its view are handed to the shared print
        ' routine.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, wc_cabecalho, True)
    End Sub

End Class
