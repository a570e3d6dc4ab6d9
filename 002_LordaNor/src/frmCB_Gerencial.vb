' Shows cashback use per store for a date range. On load the form fetches the list of active
' stores. When wc_tipoacesso is "D" it calls the local function directly; otherwise it calls the
' same operation through the web service client returned by criar_obj_web(0). The query button
' follows the same two routes to get the per-row figures. It then fills in the averages and the
' percentage for each row and binds the table to GridView1. The grid's custom total summaries
' rebuild those ratios from the column sums. The navigation links print the grid with a period and
' store title, or close the form.
Imports System.Windows.Forms
Imports System.Data
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data

Public Class frmCB_Gerencial

    Dim tbLoja_resumo As New DataTable
    Dim tbGerencial As New DataTable


    Private Sub frmCB_Gerencial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the store list cannot be loaded, the form is disposed before the dates and options
        ' are set.
        If carregar_dataset() = False Then Dispose() : Exit Sub

        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)
        ' Option 2 means all stores, so the store combo stays disabled until option 1 is picked.
        optLoja.EditValue = 2
        cmbLoja.Enabled = False

    End Sub

    Public Function carregar_dataset() As Boolean
        tbGerencial.Rows.Clear()
        tbLoja_resumo.Rows.Clear()
        Try

            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbLoja_resumo = dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            Else
                Dim obj_webSac As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_webSac = criar_obj_web(0)
                tbLoja_resumo = obj_webSac.dsCadastros_loja_resumo_ativasretaguarda(wn_wregcliente)
            End If

            Call fechar_aguardando()

            If tb_Vazia(tbLoja_resumo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja_resumo
            ' Preselects the first store so the combo has a value when the user switches to option
            ' 1.
            cmbLoja.EditValue = tbLoja_resumo.Rows(0).Item("codigo")

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Enables the store combo only while option 1 (a single store) is selected.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim pmDataInicio As Date = dtInicio.DateTime
        Dim pmDataFinal As Date = dtFinal.DateTime
        ' Zero is sent as the store code whenever option 1 is not selected.
        Dim pmCodloja As Integer = 0

        If optLoja.EditValue = 1 Then
            pmCodloja = cmbLoja.EditValue
        End If

        tbGerencial.Rows.Clear()

        Try

            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbGerencial = CB_ConsultaGerencial(wn_wregcliente, pmDataInicio, pmDataFinal, pmCodloja)
            Else
                Dim objWebCB As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objWebCB = criar_obj_web(0)
                tbGerencial = objWebCB.CB_ConsultaGerencial(wn_wregcliente, pmDataInicio, pmDataFinal, pmCodloja)
            End If

            ' On an empty result the grid keeps its previous binding, because the method exits
            ' before rebinding.
            If tb_Vazia(tbGerencial) Then
                Call fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            ' Example: qtde 4, vlcashback 20 and vlvenda 400 give medcashback 5, medvenda 100 and
            ' percentual 5.
            For i = 0 To tbGerencial.Rows.Count - 1
                With tbGerencial.Rows(i)
                    ' Rows with zero qtde or zero vlvenda keep whatever values the query returned
                    ' in those columns, which avoids division by zero.
                    If .Item("qtde") <> 0 Then
                        .Item("medcashback") = .Item("vlcashback") / .Item("qtde")
                        .Item("medvenda") = .Item("vlvenda") / .Item("qtde")
                    End If
                    If .Item("vlvenda") <> 0 Then
                        .Item("percentual") = (.Item("vlcashback") * 100) / .Item("vlvenda")
                    End If
                End With
            Next

            CbgerencialBindingSource.DataSource = tbGerencial
            Call fechar_aguardando()

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' These hold the running results of the custom summaries between the Start, Calculate and
    ''' Finalize passes.
    ''' </summary>
    Dim totmediacash As Decimal = 0
    Dim totmediavenda As Decimal = 0
    Dim totpercentual As Decimal = 0

    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate

        If (e.IsTotalSummary) Then
            ' The summary item's Tag selects which ratio total is computed: 1, 2 or 3.
            Select Case Convert.ToInt32(e.Item.Tag)
                Case 1  'média cashback
                    Select Case e.SummaryProcess

                        Case CustomSummaryProcess.Start
                            totmediacash = 0

                        Case CustomSummaryProcess.Calculate
                            ' The total is recomputed from the column sums on each Calculate pass
                            ' instead of averaging the row values. The result from the last pass
                            ' is reported at Finalize.
                            If (GridView1.Columns("qtde").SummaryItem.SummaryValue <> 0) Then
                                totmediacash = GridView1.Columns("vlcashback").SummaryItem.SummaryValue / GridView1.Columns("qtde").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmediacash

                    End Select
                Case 2  'média vendas
                    Select Case e.SummaryProcess

                        Case CustomSummaryProcess.Start
                            totmediavenda = 0

                        Case CustomSummaryProcess.Calculate
                            If (GridView1.Columns("qtde").SummaryItem.SummaryValue <> 0) Then
                                totmediavenda = GridView1.Columns("vlvenda").SummaryItem.SummaryValue / GridView1.Columns("qtde").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totmediavenda

                    End Select
                Case 3  'percentual sobre vendas
                    Select Case e.SummaryProcess

                        Case CustomSummaryProcess.Start
                            totpercentual = 0

                        Case CustomSummaryProcess.Calculate
                            If (GridView1.Columns("vlvenda").SummaryItem.SummaryValue <> 0) Then
                                ' Example: column sums of vlcashback 30 and vlvenda 600 give a 5
                                ' percent total, even when the row percentages differ.
                                totpercentual = (GridView1.Columns("vlcashback").SummaryItem.SummaryValue * 100) / GridView1.Columns("vlvenda").SummaryItem.SummaryValue
                            End If

                        Case CustomSummaryProcess.Finalize
                            e.TotalValue = totpercentual

                    End Select
            End Select
        End If

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The printed title names the selected store, or "TODAS" when all stores are included.
        If optLoja.EditValue = 1 Then
            botao_imprimir(GridControl1, GridView1, "Utilização de Cashback - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime) + " - Loja: " + cmbLoja.Text, False)
        Else
            botao_imprimir(GridControl1, GridView1, "Utilização de Cashback - Período de " + format_data(dtInicio.DateTime) + " até " + format_data(dtFinal.DateTime) + " - Loja: TODAS", False)
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form is how it closes.
        Dispose()
    End Sub
End Class
