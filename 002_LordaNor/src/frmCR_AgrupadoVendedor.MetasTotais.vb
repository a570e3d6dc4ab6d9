' Supports a sales report grouped by seller, built on DevExpress grid and navigation-bar controls.
' A shared helper spreads 100 percent across the days of a month, either evenly or weighted by
' weekday. A target lookup reads the seller target table and falls back to the store table. The
' grid's summary handler computes ratio totals and group values from other summary items. The
' handler keeps per-pass values in form fields such as totticket and percentualMeta between its
' Start, Calculate and Finalize steps. The remaining handlers print the grid, close the form, and
' save or delete its layout.
Imports DevExpress.XtraNavBar

Partial Public Class frmCR_AgrupadoVendedor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the percentage of the month that one day carries. Mode 1 splits 100 evenly, so a
    ''' 30-day month gives about 3.333 per day. Mode 2 weights Monday to Thursday as 1, Friday and
    ''' Sunday as 2, and Saturday as 3, so every day equals its weight times 100 divided by the
    ''' month's total weight. Any other mode returns 0. The result is narrowed to Single.
    ''' </summary>
    Public Shared Function peso_dia(wd_data As Date, wn_pesodiaweb As Integer) As Single
        peso_dia = 0
        Dim wn_anobase As Integer = wd_data.Year
        Dim wn_mesbase As Integer = wd_data.Month
        Dim lastDay As Integer = DateTime.DaysInMonth(wn_anobase, wn_mesbase)
        Select Case wn_pesodiaweb
            Case 1 '1 = diário
                peso_dia = (100 / lastDay)
            Case 2 '2 = por dia da semana
                ' These counters hold the number of days in the date's month that fall in each
                ' weight group. Every group has at least four days in any month, so the later
                ' divisions never divide by zero.
                Dim wn_totsemsap_mes As Integer = 0
                Dim wn_totfds_mes As Integer = 0
                Dim WN_totsabado_mes As Integer = 0
                Dim wn_diasemana As Integer = wd_data.DayOfWeek
                For i As Integer = 1 To lastDay
                    Dim wd_diabase As New DateTime(wn_anobase, wn_mesbase, i)
                    Select Case wd_diabase.DayOfWeek
                        Case DayOfWeek.Monday, DayOfWeek.Tuesday, DayOfWeek.Wednesday, DayOfWeek.Thursday
                            wn_totsemsap_mes += 1
                        Case DayOfWeek.Sunday, DayOfWeek.Friday
                            wn_totfds_mes += 1
                        Case DayOfWeek.Saturday
                            WN_totsabado_mes += 1
                    End Select
                Next i
                ' Worked case: a 30-day month that starts on a Monday has 18 days from Monday to
                ' Thursday, 8 Fridays and Sundays, and 4 Saturdays. The total weight is 18 + 16 +
                ' 12 = 46.
                Dim valor_bruto_sem As Double = wn_totsemsap_mes
                Dim valor_bruto_fds As Double = (wn_totfds_mes * 2) 'dobro de peso do dia de semana
                Dim valor_bruto_sabado As Double = (WN_totsabado_mes * 3) 'triplo de peso do dia de semana
                Dim somatriz As Double = valor_bruto_sem + valor_bruto_fds + valor_bruto_sabado
                ' First each group's share of the whole month is taken, and then it is divided by
                ' that group's day count. In the example a Monday to Thursday day gets 100/46,
                ' about 2.174, a Friday or Sunday gets about 4.348, and a Saturday gets about
                ' 6.522. Summed over all 30 days this gives 100.
                Dim valor_per_sem As Double = valor_bruto_sem / somatriz * 100
                Dim valor_per_fds As Double = valor_bruto_fds / somatriz * 100
                Dim valor_per_sabado As Double = valor_bruto_sabado / somatriz * 100
                valor_per_sem = valor_per_sem / wn_totsemsap_mes
                valor_per_fds = valor_per_fds / wn_totfds_mes
                valor_per_sabado = valor_per_sabado / WN_totsabado_mes
                ' The weight is chosen by the weekday of the date passed in, not by the loop
                ' variable.
                Select Case wn_diasemana
                    Case DayOfWeek.Sunday
                        peso_dia = valor_per_fds
                    Case DayOfWeek.Monday, DayOfWeek.Tuesday, DayOfWeek.Wednesday, DayOfWeek.Thursday
                        peso_dia = valor_per_sem
                    Case DayOfWeek.Friday
                        peso_dia = valor_per_fds
                    Case DayOfWeek.Saturday
                        peso_dia = valor_per_sabado
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Returns the target for a seller, or 0 if none is found. The first seller row whose
    ''' cod_vendedor matches supplies the value, and the store code plays no part in that match. If
    ''' no seller row matches, or the matching row's target is null, the first store row with a
    ''' matching cod_loja supplies the value instead.
    ''' </summary>
    Public Function devolver_meta_vendedor(wn_codloja As Integer, wn_codvendedor As Integer) As Double
        devolver_meta_vendedor = 0
        Dim wn_contador As Integer
        Dim wl_encontrou_meta As Boolean
        wl_encontrou_meta = False
        For wn_contador = 0 To Me.tbMetas_vendedor.Rows.Count - 1
            With Me.tbMetas_vendedor.Rows(wn_contador)
                If .Item("cod_vendedor") = wn_codvendedor Then
                    ' A null seller target leaves wl_encontrou_meta False, so the store table is
                    ' still consulted.
                    If IsDBNull(.Item("meta_vendedor")) Then
                        devolver_meta_vendedor = 0
                    Else
                        devolver_meta_vendedor = .Item("meta_vendedor")
                        wl_encontrou_meta = True
                    End If
                    ' Only the first matching seller row counts, even if it held a null target.
                    Exit For
                End If
            End With
        Next wn_contador
        If wl_encontrou_meta = False Then
            For wn_contador = 0 To Me.tbmetas_loja.Rows.Count - 1
                With Me.tbmetas_loja.Rows(wn_contador)
                    If .Item("cod_loja") = wn_codloja Then
                        If IsDBNull(.Item("meta_vendedor")) Then
                            devolver_meta_vendedor = 0
                        Else
                            devolver_meta_vendedor = .Item("meta_vendedor")
                        End If
                        Exit For
                    End If
                End With
            Next wn_contador
        End If
    End Function

    Private Sub navImprimir_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' When the radio group's value is 1, the printed title also includes the text in
        ' LookUpEdit1 after "Marca". Otherwise only the date range is shown.
        If Me.RadioGroup1.EditValue = 1 Then
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Vendas Agrupado por Vendedor - Marca: " & Me.LookUpEdit1.Text & " - Período de " & Rotinas.format_data(Me.dtInicio.DateTime) & " até " & Rotinas.format_data(Me.dtFinal.DateTime), False)
        Else
            Call ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Vendas Agrupado por Vendedor - Período de " & Rotinas.format_data(Me.dtInicio.DateTime) & " até " & Rotinas.format_data(Me.dtFinal.DateTime), False)
        End If
    End Sub

    ''' <summary>
    ''' Total summaries are picked by the item's Tag. Each one divides the current SummaryValue of
    ''' other columns' summaries instead of adding up rows. Calculate runs once per row and sets the
    ''' same ratio each time. Start resets the form field, and Finalize publishes it. When the
    ''' divisor is 0, the field keeps the 0 set at Start.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        If e.IsTotalSummary Then
            Select Case Convert.ToInt32(e.Item.Tag)
                Case 1
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            Me.totticket = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' Average ticket: a valor_total of 1500 over 30 sales gives 50.
                            If Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                Me.totticket = Me.GridView1.Columns("valor_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = Me.totticket
                    End Select

                Case 2
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            Me.totpa = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' Pieces per sale: a qtde_total of 45 over 30 sales gives 1.5.
                            If Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                Me.totpa = Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = Me.totpa
                    End Select

                Case 6
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            Me.totmediapeca = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            ' Average price per piece. The guard here is on qtde_total, because
                            ' that is the divisor.
                            If Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue <> 0 Then
                                Me.totmediapeca = Me.GridView1.Columns("valor_total").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_total").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = Me.totmediapeca
                    End Select

                Case 7
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            Me.percentualPU = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue <> 0 Then
                                ' Share of sales as a percent: a vendaPU of 6 over 30 sales gives
                                ' 20.
                                Me.percentualPU = (Me.GridView1.Columns("vendaPU").SummaryItem.SummaryValue / Me.GridView1.Columns("qtde_vendas").SummaryItem.SummaryValue) * 100
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = Me.percentualPU
                    End Select

                Case 8
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            Me.percentualMeta = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If Me.GridView1.Columns("meta").SummaryItem.SummaryValue <> 0 Then
                                ' Percent of target reached: a valor_total of 1500 against a meta
                                ' of 2000 gives 75.
                                Me.percentualMeta = ((Me.GridView1.Columns("valor_total").SummaryItem.SummaryValue / Me.GridView1.Columns("meta").SummaryItem.SummaryValue) * 100)
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = Me.percentualMeta
                    End Select

            End Select
        End If

        ' Group summaries do all their work in Finalize. They read other group summary items by
        ' their position in GroupSummary for the same group row, so reordering that collection
        ' changes which values are divided. A zero denominator yields 0.
        If e.IsGroupSummary Then
            Select Case Convert.ToInt32(e.Item.Tag)

                Case 17
                    Dim numerador, denominador As Decimal
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            ' Tag 17 divides group item 2 by group item 1.
                            numerador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(2), DevExpress.XtraGrid.GridGroupSummaryItem))
                            denominador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(1), DevExpress.XtraGrid.GridGroupSummaryItem))
                            Dim resultado As Decimal = 0
                            If denominador <> 0 Then
                                resultado = numerador / denominador
                            End If
                            e.TotalValue = resultado

                    End Select

                Case 18
                    Dim numerador, denominador As Decimal
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            ' Tag 18 divides group item 0 by group item 1.
                            numerador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(0), DevExpress.XtraGrid.GridGroupSummaryItem))
                            denominador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(1), DevExpress.XtraGrid.GridGroupSummaryItem))
                            Dim resultado As Decimal = 0
                            If denominador <> 0 Then
                                resultado = numerador / denominador
                            End If
                            e.TotalValue = resultado
                    End Select

                Case 19
                    Dim numerador, denominador As Decimal
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            ' Tag 19 gives group item 5 as a percent of group item 1. For example,
                            ' 6 over 30 gives 20.
                            numerador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(5), DevExpress.XtraGrid.GridGroupSummaryItem))
                            denominador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(1), DevExpress.XtraGrid.GridGroupSummaryItem))
                            Dim resultado As Decimal = 0
                            If denominador <> 0 Then
                                resultado = (numerador / denominador) * 100
                            End If
                            e.TotalValue = resultado
                    End Select

                Case 20
                    Dim numerador, denominador As Decimal
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            ' Tag 20 gives group item 2 as a percent of group item 6.
                            numerador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(2), DevExpress.XtraGrid.GridGroupSummaryItem))
                            denominador = Me.GridView1.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.GridView1.GroupSummary(6), DevExpress.XtraGrid.GridGroupSummaryItem))
                            Dim resultado As Decimal = 0
                            If denominador <> 0 Then
                                resultado = (numerador / denominador) * 100
                            End If
                            e.TotalValue = resultado
                    End Select

            End Select
        End If
    End Sub

    Private Sub navSair_LinkClicked(ByVal sender As Object, ByVal e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing is done by disposing the form directly.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The saved layout is stored under the form's Name. A form with a different Name will not
        ' find this layout.
        Call Rotinas.salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' This removes the layout stored under the same form Name that the save handler uses.
        Call Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub
End Class
