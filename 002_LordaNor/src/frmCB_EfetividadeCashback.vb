' Loads a store code parameter from the server when the form opens, then on a button click fetches
' a cashback effectiveness table for the chosen date range and binds it to a grid that can be
' printed. Both fetches call the same service method either through WebServiceLocal or through a
' SOAP client, depending on the access type. The grid's custom total summaries compute ratios and
' percentages from other columns' totals, keeping each result in one of t1 to t7 between the
' Start, Calculate and Finalize steps. carregar_dataset must succeed before searching, since the
' search button reads the first row of its table.
Imports System.Threading.Thread


Public Class frmCB_EfetividadeCashback


    ''' <summary>
    ''' Holds the last search result; the search replaces it, and printing is skipped while it has
    ''' no rows.
    ''' </summary>
    Public tbCadastro As New DataTable
    ''' <summary>
    ''' Holds the cod_lojavirtual column of mp_parametros, loaded once when the form opens.
    ''' </summary>
    Private tbMPParametros As New DataTable
    ''' <summary>
    ''' t1 to t7 each hold the running value of the custom total summary whose Tag has the same
    ''' number.
    ''' </summary>
    Private t1 As Decimal = 0
    Private t2 As Decimal = 0
    Private t3 As Decimal = 0
    Private t4 As Decimal = 0
    Private t5 As Decimal = 0
    Private t6 As Decimal = 0
    Private t7 As Decimal = 0

    ''' <summary>
    ''' If the parameters cannot be loaded, the form disposes itself before the date range and store
    ''' option are set.
    ''' </summary>
    Private Sub frmClientesEfetividadeCadastro_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        dtInicio.DateTime = Rotinas.primeiro_dia(Today())
        dtFinal.DateTime = Rotinas.ultimo_dia(Today())
        ' "N" makes the search filter by the stored virtual store code; any other value sends 0.
        optLoja.EditValue = "N"
    End Sub
    Public Function carregar_dataset() As Boolean
        tbMPParametros.Rows.Clear()
        Try
            Rotinas.exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal, any other through the SOAP client. The
            ' isnull expression returns 0 instead of null for the store code.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbMPParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "isnull(cod_lojavirtual,0) as cod_lojavirtual", "codigo", "")
            Else
                Dim x_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created on the previous line is immediately replaced by the one
                ' from criar_obj_web.
                x_serv = Rotinas.criar_obj_web(0)
                tbMPParametros = x_serv.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "isnull(cod_lojavirtual,0) as cod_lojavirtual", "codigo", "")
            End If
            Rotinas.fechar_aguardando()
            ' An empty result counts as failure, which also guarantees that Rows(0) exists when
            ' the search button reads it.
            If Rotinas.tb_Vazia(tbMPParametros) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so a failed call does not leave it open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        tbCadastro.Rows.Clear()
        Dim cod_loja As Integer = 0
        ' Example: with "N" selected and cod_lojavirtual 12, the query receives 12; otherwise it
        ' receives 0.
        If optLoja.EditValue = "N" Then cod_loja = tbMPParametros.Rows(0)("cod_lojavirtual")
        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbCadastro = WebServiceLocal.frmClientes_EfetividadeCashback(VariaveisPublicas.wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime, cod_loja)
            Else
                Dim x_serv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x_serv = Rotinas.criar_obj_web(0)
                tbCadastro = x_serv.frmClientes_EfetividadeCashback(VariaveisPublicas.wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime, cod_loja)
            End If
            Rotinas.fechar_aguardando()
            ' On an empty result the error is shown and the binding source is not reassigned.
            If Rotinas.tb_Vazia(tbCadastro) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            EfetividadecashbackBindingSource.DataSource = tbCadastro
        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing needs rows from the last search. The title carries the date range in short date
        ' format.
        If tbCadastro.Rows.Count = 0 Then Exit Sub
        ImpressaoDev.botao_imprimir(GridControl2, GridView2, "Efetividade do Cashback - Período: " & Format(dtInicio.DateTime, "d") & " até " & Format(dtFinal.DateTime, "d"), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only grand totals are handled, and the summary item's Tag selects which ratio is computed.
    ''' Calculate divides one column's total by another's instead of accumulating rows. The result
    ''' is therefore a ratio of totals, not an average of per-row ratios. If the divisor total is
    ''' zero, the value stays at the 0 set in Start.
    ''' </summary>
    Private Sub GridView2_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView2.CustomSummaryCalculate
        If Not e.IsTotalSummary Then Exit Sub
        Select Case Convert.ToInt32(e.Item.Tag)
            Case 1
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t1 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Example: a vlvenda total of 1000 over a qtdtotalvendas total of 40 gives
                        ' t1 = 25, the value per sale.
                        If GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue <> 0 Then
                            t1 = GridView2.Columns("vlvenda").SummaryItem.SummaryValue / GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t1
                End Select
            Case 2
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t2 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Cashback value per cashback count. For example, 300 over 20 gives 15.
                        If GridView2.Columns("qtdecash").SummaryItem.SummaryValue <> 0 Then
                            t2 = GridView2.Columns("vlcashback").SummaryItem.SummaryValue / GridView2.Columns("qtdecash").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t2
                End Select
            Case 3
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t3 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Cashback as a percentage of sales value. For example, 50 cashback on
                        ' 1000 sales gives 5.
                        If GridView2.Columns("vlvenda").SummaryItem.SummaryValue <> 0 Then
                            t3 = (GridView2.Columns("vlcashback").SummaryItem.SummaryValue * 100) / GridView2.Columns("vlvenda").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t3
                End Select
            Case 4
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t4 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Cases 4 to 7 share one pattern: a count column's total times 100 over
                        ' the qtdtotalvendas total. For example, 10 of 40 gives 25.
                        If GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue <> 0 Then
                            t4 = (GridView2.Columns("qtdsemvinculo").SummaryItem.SummaryValue * 100) / GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t4
                End Select
            Case 5
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t5 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Same percentage for qtdnovo. If qtdtotalvendas totals zero, the value
                        ' stays at 0.
                        If GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue <> 0 Then
                            t5 = (GridView2.Columns("qtdnovo").SummaryItem.SummaryValue * 100) / GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t5
                End Select
            Case 6
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t6 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Same percentage for qtdantigo.
                        If GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue <> 0 Then
                            t6 = (GridView2.Columns("qtdantigo").SummaryItem.SummaryValue * 100) / GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t6
                End Select
            Case 7
                Select Case e.SummaryProcess

                    Case DevExpress.Data.CustomSummaryProcess.Start
                        t7 = 0

                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Same percentage for qtdvinculo.
                        If GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue <> 0 Then
                            t7 = (GridView2.Columns("qtdvinculo").SummaryItem.SummaryValue * 100) / GridView2.Columns("qtdtotalvendas").SummaryItem.SummaryValue
                        End If

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = t7
                End Select
        End Select
    End Sub

End Class
