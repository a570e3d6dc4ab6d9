' Builds a per-store summary of transfers from the transfer list already loaded in
' frmTransferencias, and shows it in a grid. On load, transfers with status 3 or 4 are merged by
' exit store through inserir_linha. Each store's percentage and the form-wide totals wn_qtd1 and
' wn_qtd2 are then computed. The grid's custom total summary reads those totals, so Load must
' finish before the grid calculates its summaries.
Imports DevExpress.Charts.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Public Class frmTransferenciaPercentual
    ''' <summary>
    ''' Grid source with one row per store: total quantity (qtd1), transferred quantity (qtd2) and
    ''' qtd2 as a percentage of qtd1.
    ''' </summary>
    Dim tbtransferencia As New DataTable
    Dim wn_percentual As Single
    Dim wn_qtd1 As Integer
    Dim wn_qtd2 As Integer

    Private Sub frmTransferenciaPercentual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tbtransferencia.Columns.Clear()
        tbtransferencia.Columns.Add("cod_loja", GetType(Integer))
        tbtransferencia.Columns.Add("qtd1", GetType(Integer))
        tbtransferencia.Columns.Add("qtd2", GetType(Integer))
        tbtransferencia.Columns.Add("percentual", GetType(Single))

        wn_percentual = 0
        ' Only status 3 and 4 transfers count. All rows are merged first because one store can
        ' appear in many transfers, so percentages are computed only afterwards.
        For i As Integer = 0 To frmTransferencias.tbtransferencia.Rows.Count - 1
            Dim row = frmTransferencias.tbtransferencia.Rows(i)
            If row.Item("cod_status") = 3 _
            Or row.Item("cod_status") = 4 Then
                inserir_linha(row.Item("cod_lojasaida"), row.Item("qtde_total"), row.Item("qtd_transferida"))
            End If
            row = Nothing
        Next
        wn_qtd1 = 0
        wn_qtd2 = 0
        For i As Integer = 0 To tbtransferencia.Rows.Count - 1
            Dim row = tbtransferencia.Rows(i)
            wn_qtd1 += row.Item("qtd1")
            wn_qtd2 += row.Item("qtd2")
            ' Rows with nothing transferred keep the 0 set on insert. Example: qtd1 200 and qtd2
            ' 50 give 50 * 100 / 200 = 25.
            If row.Item("qtd2") <> 0 Then
                row.Item("percentual") = row.Item("qtd2") * 100 / row.Item("qtd1")
            End If
            row = Nothing
        Next
        TransferenciapercentualBindingSource.DataSource = tbtransferencia

        LojaBindingSource.DataSource = frmTransferencias.tbloja
    End Sub
    ''' <summary>
    ''' Finds the row for wn_codloja by linear search and adds both quantities to it, or appends a
    ''' new row when none matches. Inside this function wn_qtd1 and wn_qtd2 are the parameters, not
    ''' the form totals. It always returns True.
    ''' </summary>
    Function inserir_linha(ByVal wn_codloja As Integer, ByVal wn_qtd1 As Integer, ByVal wn_qtd2 As Integer)

        Dim i As Integer
        Dim wbl_acertou As Boolean
        wbl_acertou = False

        For i = 0 To tbtransferencia.Rows.Count - 1
            Dim row = tbtransferencia.Rows(i)
            If row.Item("cod_loja") = wn_codloja Then
                row.Item("qtd1") += wn_qtd1
                row.Item("qtd2") += wn_qtd2
                wbl_acertou = True
                Exit For
            End If
            row = Nothing
        Next
        If wbl_acertou = False Then
            tbtransferencia.Rows.Add()
            With tbtransferencia.Rows(tbtransferencia.Rows.Count - 1)
                .Item("cod_loja") = wn_codloja
                .Item("qtd1") = wn_qtd1
                .Item("qtd2") = wn_qtd2
                .Item("percentual") = 0
            End With
        End If
        Return True

    End Function

    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ' O CustomSummaryCalculate fornece o estágio
        ' 1: Inicialização
        ' DevExpress.Data.CustomSummaryProcess.Start
        ' 2: Cálculo
        ' DevExpress.Data.CustomSummaryProcess.Calculation
        ' 3: Finalização
        ' DevExpress.Data.CustomSummaryProcess.Finalize

        If e.IsTotalSummary Then
            Dim tag As Integer = Convert.ToInt32(e.Item.Tag)
            ' Only the summary item tagged 1 is handled; other custom summaries get no value from
            ' this handler.
            If tag = 1 Then
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        ' Inicialização de valores
                        wn_percentual = 0

                    ' Runs once per row but ignores the row values, recomputing the overall
                    ' percentage from the totals gathered in Load. For example, 50 transferred of
                    ' 400 gives 12.5.
                    Case DevExpress.Data.CustomSummaryProcess.Calculation
                        ' Cálculo sumário personalizado
                        wn_percentual = wn_qtd2 * 100 / wn_qtd1

                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        ' e.TotalValue é atribuído ao resultado do Custom Summary calculado
                        e.TotalValue = wn_percentual
                End Select
            End If
        End If
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the screen by disposing the form.
        Me.Dispose()
    End Sub
End Class
