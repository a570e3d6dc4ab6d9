' A form that reports coupon cashback use for a date range and store, reading its data through
' either a local service object or a SOAP client, chosen by whether the global access type is "D".
' On load it fetches the active stores. If none arrive, the form closes itself. The query button
' fetches a summary table, fills each row's averages and percentage, and binds it to the grid. The
' grid footer then builds its own averages and percentage from the other columns' footer values,
' using the three decimal fields only across the phases of one summary pass.
Imports DevExpress.XtraCharts
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Columns

Public Class frmCDESC_Gerencial
    Dim tbLoja_resumo As New DataTable
    Dim tbGerencial As New DataTable
    ''' <summary>
    ''' Hold each custom footer result between the Start, Calculate and Finalize phases of
    ''' GridView1_CustomSummaryCalculate.
    ''' </summary>
    Dim totmediacash As Decimal = 0
    Dim totmediavenda As Decimal = 0
    Dim totpercentual As Decimal = 0
    Private Sub frmCDESC_Gerencial_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A False from carregar_dataset disposes the form before the defaults are set. Otherwise
        ' the range defaults to the current month and option 2 leaves the store combo disabled.
        If Not carregar_dataset() Then Me.Dispose() : Exit Sub
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        optLoja.EditValue = 2
        cmbLoja.Enabled = False
    End Sub
    ''' <summary>
    ''' Returns False when the store table comes back empty or the call throws, and the wait
    ''' indicator is closed on every path. On success the first store's code becomes the combo's
    ''' default.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbGerencial.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja_resumo = WebServiceLocal.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built by New is replaced by the one criar_obj_web returns.
                ws = criar_obj_web(0)
                tbLoja_resumo = ws.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If
            fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                LojaBindingSource.DataSource = tbLoja_resumo
                cmbLoja.EditValue = tbLoja_resumo.Rows(0).Item("codigo")
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Only option value 1 lets a single store be picked.
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim dtini As Date = dtInicio.DateTime
        Dim dtfin As Date = dtFinal.DateTime
        ' Stays 0 unless option 1 is chosen, when it takes the combo's store code.
        Dim loja As Integer = 0
        If optLoja.EditValue = 1 Then
            loja = cmbLoja.EditValue
        End If
        tbGerencial.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGerencial = WebServiceLocal.CDESC_ConsultaGerencial(wn_wregcliente, dtini, dtfin, loja, stCashBack.codtipocashcupom)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbGerencial = ws.CDESC_ConsultaGerencial(wn_wregcliente, dtini, dtfin, loja, stCashBack.codtipocashcupom)
            End If

            If tb_Vazia(tbGerencial) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            Else
                Dim x As Integer
                ' Derived columns are filled locally. With vlcashback 50, vlvenda 1000 and qtde
                ' 10, the averages are 5 and 100 and the percentual is 5.
                For x = 0 To tbGerencial.Rows.Count - 1
                    Dim linR As DataRow = tbGerencial.Rows(x)
                    ' A row with zero qtde, or zero vlvenda for the percentage, keeps the value
                    ' the server sent, which avoids dividing by zero.
                    If linR.Item("qtde") <> 0 Then
                        linR.Item("medcashback") = linR.Item("vlcashback") / linR.Item("qtde")
                        linR.Item("medvenda") = linR.Item("vlvenda") / linR.Item("qtde")
                    End If
                    If linR.Item("vlvenda") <> 0 Then
                        linR.Item("percentual") = (linR.Item("vlcashback") * 100) / linR.Item("vlvenda")
                    End If
                    linR = Nothing
                Next
                CbgerencialBindingSource.DataSource = tbGerencial
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The Tag of the summary item picks the total: 1 for average cashback, 2 for average sale, 3
    ''' for percentage. Each total divides the other columns' footer values rather than averaging
    ''' row values. If those footers are sums, rows with qtde 10 and 30 and cashback 50 and 90 give
    ''' 140/40 = 3.5, not the mean of 5 and 3. Calculate runs once per row and recomputes the same
    ''' quotient each time. A zero divisor leaves the 0 set at Start.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        If e.IsTotalSummary Then
            Dim tipo As Integer = Convert.ToInt32(e.Item.Tag)
            Select Case tipo
                Case 1
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totmediacash = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If GridView1.Columns("qtde").SummaryItem.SummaryValue <> 0 Then
                                totmediacash = GridView1.Columns("vlcashback").SummaryItem.SummaryValue / GridView1.Columns("qtde").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totmediacash
                    End Select
                Case 2
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totmediavenda = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If GridView1.Columns("qtde").SummaryItem.SummaryValue <> 0 Then
                                totmediavenda = GridView1.Columns("vlvenda").SummaryItem.SummaryValue / GridView1.Columns("qtde").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totmediavenda
                    End Select
                Case 3
                    Select Case e.SummaryProcess
                        Case DevExpress.Data.CustomSummaryProcess.Start
                            totpercentual = 0
                        Case DevExpress.Data.CustomSummaryProcess.Calculate
                            If GridView1.Columns("vlvenda").SummaryItem.SummaryValue <> 0 Then
                                totpercentual = (GridView1.Columns("vlcashback").SummaryItem.SummaryValue * 100) / GridView1.Columns("vlvenda").SummaryItem.SummaryValue
                            End If
                        Case DevExpress.Data.CustomSummaryProcess.Finalize
                            e.TotalValue = totpercentual
                    End Select
            End Select
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title names the selected store, or TODAS when all stores are queried.
        If optLoja.EditValue = 1 Then
            botao_imprimir(GridControl1, GridView1, "Utilização de Cupons - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: " & cmbLoja.Text, False)
        Else
            botao_imprimir(GridControl1, GridView1, "Utilização de Cupons - Período de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime) & " - Loja: TODAS", False)
        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form.
        Me.Dispose()
    End Sub
End Class
