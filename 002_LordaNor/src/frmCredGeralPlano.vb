''' <summary>
''' Loads the list of credit plans and, on request, fetches contract and installment totals for a
''' due-date range. It merges the server's five tables into one summary row per plan and computes
''' per-plan and overall delinquency percentages. Both fetches go through WebServiceLocal when
''' wc_tipoacesso is "D", and through a SOAP client from criar_obj_web(0) otherwise. Load fills
''' tbPlanos and closes the form if that fails. SimpleButton5 fills dsContratos and then calls
''' preencher_tabela, which writes into DsCrediarioConsulta.geral_crediarioloja; printing reads that
''' table. The grid layout is loaded, saved and deleted under the form's Name.
''' </summary>
Public Class frmCredGeralPlano
    Dim tbPlanos As New DataTable
    Dim dsContratos As New DataSet
    Private Sub frmCredGeralPlano_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Uses the same Me.Name key as cmdSalvarLayout and cmdExcluirLayout, so a saved layout is
        ' restored here.
        carregar_layout_grid(GridView1, Me.Name)
        ' The default range comes from primeiro_dia and ultimo_dia applied to today; SimpleButton5
        ' and the print title both read these two pickers.
        dtVence1.DateTime = primeiro_dia(Today)
        dtVence2.DateTime = ultimo_dia(Today)

        lblInadimplencia.Text = ""

        ' carregar_dataset has already shown the error, so the form is only disposed here.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Returns False after showing an error, both when the plan table comes back empty and when any
    ''' call throws. fechar_aguardando runs on both the normal and the exception path, so the wait
    ''' indicator is closed either way.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbPlanos.Rows.Clear()
        ' Clears the summary so rows from an earlier query don't stay in the grid.
        DsCrediarioConsulta.geral_crediarioloja.Rows.Clear()

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbPlanos = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "cred_planos", "codigo,descricao", "codigo", "")
            Else
                Dim xweb = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client built on the previous line is replaced by the one criar_obj_web(0)
                ' returns.
                xweb = criar_obj_web(0)
                tbPlanos = xweb.carrega_cadastro_padrao_campos(wn_wregcliente, "cred_planos", "codigo,descricao", "codigo", "")
            End If
            fechar_aguardando()

            If tb_Vazia(tbPlanos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredplanosBindingSource.DataSource = tbPlanos

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        DsCrediarioConsulta.geral_crediarioloja.Rows.Clear()
        ' No tables means the server returned nothing usable. preencher_tabela also needs the five
        ' tables it reads by name; a missing one throws inside this Try and is reported by the
        ' Catch below.
        dsContratos.Tables.Clear()

        Try
            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dsContratos = WebServiceLocal.frmPosicaoGeralCrediarioPlano(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
            Else
                Dim xweb = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                xweb = criar_obj_web(0)
                dsContratos = xweb.frmPosicaoGeralCrediarioPlano(VariaveisPublicas.wn_wregcliente, dtVence1.DateTime, dtVence2.DateTime)
            End If
            fechar_aguardando()

            If dsContratos.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If

            ' The summary table was cleared above, so each run rebuilds it from scratch.
            preencher_tabela()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Exit Sub
        End Try


    End Sub
    ''' <summary>
    ''' Makes five passes, one per source table. Each pass searches geral_crediarioloja linearly for
    ''' a row whose codloja equals the source's codplano, adds a blank row if none matches, and then
    ''' adds the source amounts onto it. Example: plan 3 with valorcompra 1000 in contratopadrao and
    ''' 200 in contratoacordo ends as one row with valorcompra 1200. Always returns True.
    ''' </summary>
    Function preencher_tabela() As Boolean
        For i As Integer = 0 To dsContratos.Tables("contratopadrao").Rows.Count - 1
            Dim achou As Integer = -1
            For j As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(j)
                If dsContratos.Tables("contratopadrao").Rows(i)("codplano") = row("codloja") Then
                    achou = j
                    Exit For
                End If
                row = Nothing
            Next
            If achou = -1 Then
                ' The += lines below add onto whatever the new row holds at creation, so these
                ' columns need numeric defaults in the typed table.
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                achou = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If
            Dim newRow = DsCrediarioConsulta.geral_crediarioloja.Rows(achou)
            newRow("codloja") = dsContratos.Tables("contratopadrao").Rows(i)("codplano")
            ' Contract counts are kept separate from agreement counts (qtdcontratosacordo), but
            ' valorcompra, valorentrada and valortotal sum both kinds together.
            newRow("qtdcontratos") += dsContratos.Tables("contratopadrao").Rows(i)("qtdcontratos")
            newRow("valorcompra") += dsContratos.Tables("contratopadrao").Rows(i)("valorcompra")
            newRow("valorentrada") += dsContratos.Tables("contratopadrao").Rows(i)("valorentrada")
            newRow("valortotal") += dsContratos.Tables("contratopadrao").Rows(i)("valortotal")
            newRow = Nothing
        Next
        For i As Integer = 0 To dsContratos.Tables("contratoacordo").Rows.Count - 1
            Dim achou As Integer = -1
            For j As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(j)
                If dsContratos.Tables("contratoacordo").Rows(i)("codplano") = row("codloja") Then
                    achou = j
                    Exit For
                End If
                row = Nothing
            Next
            If achou = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                achou = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If
            Dim newRow = DsCrediarioConsulta.geral_crediarioloja.Rows(achou)
            newRow("codloja") = dsContratos.Tables("contratoacordo").Rows(i)("codplano")
            ' The source column here is qtdacordos, not qtdcontratos.
            newRow("qtdcontratosacordo") += dsContratos.Tables("contratoacordo").Rows(i)("qtdacordos")
            newRow("valorcompra") += dsContratos.Tables("contratoacordo").Rows(i)("valorcompra")
            newRow("valorentrada") += dsContratos.Tables("contratoacordo").Rows(i)("valorentrada")
            newRow("valortotal") += dsContratos.Tables("contratoacordo").Rows(i)("valortotal")
            newRow = Nothing
        Next
        ' Installments due: these totals are the denominator of the delinquency rate.
        For i As Integer = 0 To dsContratos.Tables("parcelavenc").Rows.Count - 1
            Dim achou As Integer = -1
            For j As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(j)
                If dsContratos.Tables("parcelavenc").Rows(i)("codplano") = row("codloja") Then
                    achou = j
                    Exit For
                End If
                row = Nothing
            Next
            If achou = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                achou = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If
            Dim newRow = DsCrediarioConsulta.geral_crediarioloja.Rows(achou)
            newRow("codloja") = dsContratos.Tables("parcelavenc").Rows(i)("codplano")
            newRow("qtdparcvenc") += dsContratos.Tables("parcelavenc").Rows(i)("qtdparcvenc")
            newRow("vlparcvenc") += dsContratos.Tables("parcelavenc").Rows(i)("vlparcvenc")
            newRow = Nothing
        Next
        ' Due installments that were paid, the numerator of the rate; the source columns end in
        ' "pagas".
        For i As Integer = 0 To dsContratos.Tables("parcelavencpaga").Rows.Count - 1
            Dim achou As Integer = -1
            For j As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(j)
                If dsContratos.Tables("parcelavencpaga").Rows(i)("codplano") = row("codloja") Then
                    achou = j
                    Exit For
                End If
                row = Nothing
            Next
            If achou = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                achou = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If
            Dim newRow = DsCrediarioConsulta.geral_crediarioloja.Rows(achou)
            newRow("codloja") = dsContratos.Tables("parcelavencpaga").Rows(i)("codplano")
            newRow("qtdparcvencpaga") += dsContratos.Tables("parcelavencpaga").Rows(i)("qtdparcvencpagas")
            newRow("vlparcvencpaga") += dsContratos.Tables("parcelavencpaga").Rows(i)("vlparcvencpagas")
            newRow = Nothing
        Next
        ' All paid installments; these feed only the grid columns, not the delinquency figures.
        For i As Integer = 0 To dsContratos.Tables("parcelapaga").Rows.Count - 1
            Dim achou As Integer = -1
            For j As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
                Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(j)
                If dsContratos.Tables("parcelapaga").Rows(i)("codplano") = row("codloja") Then
                    achou = j
                    Exit For
                End If
                row = Nothing
            Next
            If achou = -1 Then
                DsCrediarioConsulta.geral_crediarioloja.Rows.Add()
                achou = DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            End If
            Dim newRow = DsCrediarioConsulta.geral_crediarioloja.Rows(achou)
            newRow("codloja") = dsContratos.Tables("parcelapaga").Rows(i)("codplano")
            newRow("qtdparcpaga") += dsContratos.Tables("parcelapaga").Rows(i)("qtdparcpagas")
            newRow("vlparcpaga") += dsContratos.Tables("parcelapaga").Rows(i)("vlparcpagas")
            newRow = Nothing
        Next

        ' Single precision is enough for a percentage shown with two decimals.
        Dim vinadimplencia As Single = 0
        Dim vvenc As Single = 0
        Dim vvencpaga As Single = 0


        ' Per-plan rate = (1 − paid due / due) × 100. Example: vlparcvenc 1000 and vlparcvencpaga
        ' 250 give (1 − 0.25) × 100 = 75. When paid ≥ due, including both being 0, the rate is 0
        ' and no division happens.
        For i As Integer = 0 To DsCrediarioConsulta.geral_crediarioloja.Rows.Count - 1
            Dim row = DsCrediarioConsulta.geral_crediarioloja.Rows(i)
            If row("vlparcvencpaga") >= row("vlparcvenc") Then
                row("inadimplencia") = 0
            Else
                ' The 100 set here is then recomputed by the formula below, which also gives (1 −
                ' 0) × 100 = 100.
                If row("vlparcvencpaga") = 0 Then
                    row("inadimplencia") = 100
                Else
                End If
                vinadimplencia = row("vlparcvencpaga") / row("vlparcvenc")
                vinadimplencia = 1 - vinadimplencia
                vinadimplencia *= 100
                row("inadimplencia") = vinadimplencia
            End If
            ' Plans are summed by amount, so the overall rate is weighted by value, not an average
            ' of the plan rates. Example: plan A with 1000 due and 500 paid, plus plan B with 100
            ' due and 0 paid, gives 1 − 500/1100 ≈ 54.55%, not 75%.
            vvenc += row("vlparcvenc")
            vvencpaga += row("vlparcvencpaga")
            row = Nothing
        Next

        vinadimplencia = 0

        ' Applies the same rules as the per-plan case to the totals; an empty summary gives 0.
        If vvencpaga >= vvenc Then
            vinadimplencia = 0
        Else
            If vvencpaga = 0 Then
                vinadimplencia = 100
            Else
            End If
            vinadimplencia = vvencpaga / vvenc
            vinadimplencia = 1 - vinadimplencia
            vinadimplencia *= 100
        End If


        ' "n2" shows two decimals with the current culture's separators.
        lblInadimplencia.Text = Format(vinadimplencia, "n2")

        Return True
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Nothing is printed until a query has filled the summary.
        If DsCrediarioConsulta.geral_crediarioloja.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The title reads the pickers at print time, so it shows their current values even if they
        ' changed after the query.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Relatório Geral do Crediário por Plano - Período de " & format_data(dtVence1.DateTime) & " até " & format_data(dtVence2.DateTime), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form, the same way Load does when the plans fail to load.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves the grid's current layout under the same key that Load reads.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Deletes the layout stored under this form's Name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
