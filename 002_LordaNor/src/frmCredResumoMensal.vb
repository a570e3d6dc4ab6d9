''' <summary>
''' Builds a month-by-month credit summary for a chosen due-date range, either across all stores or
''' for one selected store. On load it fetches the store list and closes the form if that fails. The
''' query button then fetches a DataSet with "aberto", "atrasado" and "pago" tables into the shared
''' ds field, through WebServiceLocal or a SOAP client depending on wc_tipoacesso. preencher_meses
''' must run before popular_tabela_resumo, because the latter only fills month rows that already
''' exist. Totals, a per-month "atrasado" percentage and an overall weighted percentage in lblMedia
''' are then computed, and the grid can be printed.
''' </summary>
Public Class frmCredResumoMensal

    Dim tbLoja As New DataTable
    Dim ds As New DataSet

    Private Sub frmCredResumoMensal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carregar_dataset() Then
            Dispose()
            Exit Sub
        End If
        dtVence1.DateTime = Rotinas.primeiro_dia(Today)
        dtVence2.DateTime = Rotinas.ultimo_dia(Today)
        ' Option 2 keeps cmbLoja disabled; only option 1 enables it and makes the query send the
        ' chosen store code.
        optLoja.EditValue = 2
        cmbLoja.Enabled = False

        lblMedia.Text = ""

        DsCrediarioConsulta.resumo_mensal.Rows.Clear()
    End Sub


    Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' Both branches request the same "loja" columns with the same arguments; only the
                ' transport differs, chosen by whether wc_tipoacesso is "D".
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")

            Else 'Client/Server
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the line above is replaced by the one returned from
                ' criar_obj_web(0).
                ws = Rotinas.criar_obj_web(0)
                tbLoja = ws.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")

            End If

            Rotinas.fechar_aguardando()

            ' An empty store list counts as failure so the Load handler disposes the form; it also
            ' guards the Rows(0) read below.
            If Rotinas.tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja
            cmbLoja.EditValue = tbLoja.Rows(0)("codigo")

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Stays 0 unless option 1 is selected, in which case the selected store code is sent
        ' instead.
        Dim nloja = 0

        If optLoja.EditValue = 1 Then
            nloja = cmbLoja.EditValue
        End If

        Try
            Rotinas.exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmCredConsultaResumoMensal(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, nloja)
            Else 'Client/Server
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = Rotinas.criar_obj_web(0)
                ds = ws.frmCredConsultaResumoMensal(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime, nloja)
            End If

            Rotinas.fechar_aguardando()
            If ds.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            preencher_meses()
            popular_tabela_resumo()


        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
        End Try

    End Sub

    Function preencher_meses() As Boolean
        lblMedia.Text = ""

        DsCrediarioConsulta.resumo_mensal.Rows.Clear()

        ' Starting at the first day of the start month gives a mid-month start date a row for its
        ' own month. For example, 15/01 to 31/03 yields rows for January, February and March; an
        ' end date of 01/03 at midnight would leave March out, since the loop needs data to be
        ' strictly earlier.
        Dim data As Date = Rotinas.primeiro_dia(dtVence1.DateTime)

        While data < dtVence2.DateTime

            ' Adds a blank row and then edits the last row, which is the one just added.
            DsCrediarioConsulta.resumo_mensal.Rows.Add()
            With DsCrediarioConsulta.resumo_mensal.Rows(DsCrediarioConsulta.resumo_mensal.Rows.Count - 1)

                .Item("mes") = data.Month
                .Item("ano") = data.Year

                .Item("descricao") = Rotinas.mes_completo(data.Month) & "/" & data.Year

                .Item("aberto") = 0
                .Item("atrasado") = 0
                .Item("pago") = 0
                .Item("total") = 0
                .Item("percentual") = 0

            End With

            data = data.AddMonths(1)
        End While

        Return True
    End Function

    Function popular_tabela_resumo() As Boolean

        ' Each server row goes to the month row with equal mes and ano. Server months outside the
        ' range are ignored, months without a server row keep 0, and a repeated month overwrites
        ' the earlier value.
        For n = 0 To ds.Tables("aberto").Rows.Count - 1
            For i = 0 To DsCrediarioConsulta.resumo_mensal.Rows.Count - 1
                With DsCrediarioConsulta.resumo_mensal.Rows(i)
                    If ds.Tables("aberto").Rows(n)("mes") = .Item("mes") And
                        ds.Tables("aberto").Rows(n)("ano") = .Item("ano") Then

                        .Item("aberto") = ds.Tables("aberto").Rows(n)("valortotal")
                        Exit For
                    End If
                End With
            Next
        Next

        For n = 0 To ds.Tables("atrasado").Rows.Count - 1
            For i = 0 To DsCrediarioConsulta.resumo_mensal.Rows.Count - 1
                With DsCrediarioConsulta.resumo_mensal.Rows(i)
                    If ds.Tables("atrasado").Rows(n)("mes") = .Item("mes") And
                        ds.Tables("atrasado").Rows(n)("ano") = .Item("ano") Then

                        .Item("atrasado") = ds.Tables("atrasado").Rows(n)("valortotal")
                        Exit For
                    End If
                End With
            Next
        Next

        For n = 0 To ds.Tables("pago").Rows.Count - 1
            For i = 0 To DsCrediarioConsulta.resumo_mensal.Rows.Count - 1
                With DsCrediarioConsulta.resumo_mensal.Rows(i)
                    If ds.Tables("pago").Rows(n)("mes") = .Item("mes") And
                        ds.Tables("pago").Rows(n)("ano") = .Item("ano") Then

                        .Item("pago") = ds.Tables("pago").Rows(n)("valortotal")
                        Exit For
                    End If
                End With
            Next
        Next

        'TOTAIS

        Dim t As Decimal

        Dim ttotal As Decimal = 0
        Dim tatrasadotodos As Decimal = 0

        For i = 0 To DsCrediarioConsulta.resumo_mensal.Rows.Count - 1
            With DsCrediarioConsulta.resumo_mensal.Rows(i)
                ' Example: aberto 100, atrasado 50, pago 350 gives total 500 and percentual (50 /
                ' 500) * 100 = 10.
                t = .Item("aberto") + .Item("atrasado") + .Item("pago")
                .Item("total") = t

                ' A month with no amounts gets 0 instead of dividing by zero.
                If t = 0 Then
                    .Item("percentual") = 0
                Else
                    .Item("percentual") = (.Item("atrasado") / t) * 100
                End If

                ttotal += t
                tatrasadotodos += .Item("atrasado")

            End With
        Next

        DsCrediarioConsulta.AcceptChanges()

        ' The overall figure is weighted by amounts, not an average of the monthly percentages.
        ' For example, 50 of 500 plus 0 of 100 gives 50 / 600 = 8.33%, not 5%.
        If ttotal = 0 Then
            lblMedia.Text = ""
        Else
            t = Math.Round((tatrasadotodos / ttotal) * 100, 2)
            lblMedia.Text = Format(t, "n2") & "%"
        End If

        Return True
    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Printing is skipped until a query has produced month rows.
        If DsCrediarioConsulta.resumo_mensal.Rows.Count = 0 Then Exit Sub

        ' The print heading records the date range, and the store name when only one store was
        ' queried.
        Dim identificacao As String = "Resumo Mensal de " & Rotinas.format_data(dtVence1.DateTime) & " até " & Rotinas.format_data(dtVence2.DateTime)

        If optLoja.EditValue = 1 Then
            identificacao += " - Loja: " & cmbLoja.Text
        End If

        ImpressaoDev.botao_imprimir(GridControl1, GridView1, identificacao, True)

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
