''' <summary>
''' Builds a monthly sales-tracking grid in which each visible column is a store and each of five
''' rows is a projected-sales band, with each cell counting how many sales rows of that store fall
''' in the band. On load, the form fills the month and year pickers, fetches stores and salespeople,
''' and lays out the grid once. When the button is clicked, the form fetches the month's sales,
''' projects each total over the remaining days, and tallies the projections into the band rows by
''' store column. The store list (tbLoja) and the lookup table colunaaux, which maps a store code to
''' its grid column, must be built before any tally runs.
''' </summary>
Public Class frmAcompanhamentoVendasDraveVex

    Dim tbLoja As New DataTable
    Dim tbVendedores As New DataTable
    Dim tbVendas As New DataTable

    Private Sub frmAcompanhamentoVendasDraveVex_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cmbAno.Properties.Items.Clear()

        ' Offers the current year and the six before it, each zero-padded to four digits, e.g. 2 →
        ' "0002".
        For I = 0 To 6
            cmbAno.Properties.Items.Add(strzeron(Today.AddYears(I * -1).Year, 4))
        Next

        cmbMes.EditValue = strzeron(Today.Month, 2)
        cmbAno.EditValue = strzeron(Today.Year, 4)

        ' Both day counters start at zero, so the calculate button refuses to run until the user
        ' fills them in.
        spTrabalhados.Value = 0
        spRestantes.Value = 0

        ' The form is disposed when stores cannot be loaded, so monta_grid_inicial never runs
        ' without a store list.
        If carregar_dataset() = False Then

            Me.Dispose()
            Exit Sub

        End If

        monta_grid_inicial()

    End Sub

    Public Function carregar_dataset() As Boolean

        tbLoja.Rows.Clear()

        Try

            exibir_aguardando()


            ' Access type "D" calls WebServiceLocal directly; any other type goes through the SOAP
            ' client returned by criar_obj_web(0). Both paths call the same two methods.
            If wc_tipoacesso = "D" Then


                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbVendedores = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "codigo")

            Else

                Dim wfrm As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wfrm = criar_obj_web(0)

                tbLoja = wfrm.dsCadastros_loja_resumo_todas(wn_wregcliente)
                tbVendedores = wfrm.carrega_cadastro_padrao(wn_wregcliente, "vendedor", "codigo")


            End If

            fechar_aguardando()

            ' Only an empty store table aborts the load; an empty salesperson table still binds.
            If tb_Vazia(tbLoja) Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            ' Removes at most one row, the first whose siglaloja is "MAT", so that store never
            ' gets a grid column. AcceptChanges commits the deletion, so the row disappears from
            ' Rows before column indices are assigned.
            Dim p_dv As Integer = -1

            For p = 0 To tbLoja.Rows.Count - 1

                With tbLoja.Rows(p)

                    If .Item("siglaloja") = "MAT" Then
                        p_dv = p
                        Exit For
                    End If

                End With

            Next

            If p_dv <> -1 Then
                tbLoja.Rows(p_dv).Delete()
                tbLoja.AcceptChanges()

            End If

            LojaBindingSource.DataSource = tbLoja
            VendedorBindingSource.DataSource = tbVendedores


            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Public Function monta_grid_inicial() As Boolean

        DsFuncionarios.colunaaux.Rows.Clear()

        For I = 0 To tbLoja.Rows.Count - 1
            With tbLoja.Rows(I)

                GridView1.Columns(I + 1).Caption = .Item("siglaloja")

                DsFuncionarios.colunaaux.Rows.Add()
                DsFuncionarios.colunaaux.Rows(DsFuncionarios.colunaaux.Rows.Count - 1).Item("cod_loja") = .Item("codigo")
                ' "coluna" is later used as the column index into acompanhamento_dravevex when
                ' counting a store's salespeople.
                DsFuncionarios.colunaaux.Rows(DsFuncionarios.colunaaux.Rows.Count - 1).Item("coluna") = I + 1
            End With
        Next

        ' Grid columns whose caption is still "-" are hidden, which leaves only the label column
        ' and the store columns with captions.
        For I = 0 To GridView1.Columns.Count - 1
            If GridView1.Columns(I).Caption = "-" Then
                GridView1.Columns(I).Visible = False
            End If
        Next

        ' Row order matters: the click handler writes to these rows by index, with 0 for the
        ' highest band and 4 for the lowest.
        DsFuncionarios.acompanhamento_dravevex.Rows.Add()
        DsFuncionarios.acompanhamento_dravevex.Rows(0).Item("faixa") = "GRUPO A (acima de 45.000)"

        DsFuncionarios.acompanhamento_dravevex.Rows.Add()
        DsFuncionarios.acompanhamento_dravevex.Rows(1).Item("faixa") = "GRUPO B (40.000 a 44.999)"

        DsFuncionarios.acompanhamento_dravevex.Rows.Add()
        DsFuncionarios.acompanhamento_dravevex.Rows(2).Item("faixa") = "GRUPO C (36.000 a 39.999)"

        DsFuncionarios.acompanhamento_dravevex.Rows.Add()
        DsFuncionarios.acompanhamento_dravevex.Rows(3).Item("faixa") = "GRUPO D (32.001 a 35.999)"

        DsFuncionarios.acompanhamento_dravevex.Rows.Add()
        DsFuncionarios.acompanhamento_dravevex.Rows(4).Item("faixa") = "GRUPO E (abaixo de 32.000)"

        DsFuncionarios.colunaaux.AcceptChanges()

        limpa_grid_inicial()

        Return True

    End Function

    ''' <summary>
    ''' Sets every cell except column 0 to DBNull, so the band labels stay and the counts restart.
    ''' The click handler relies on DBNull to mark a cell that has not been counted yet.
    ''' </summary>
    Public Function limpa_grid_inicial() As Boolean

        For a = 0 To DsFuncionarios.acompanhamento_dravevex.Rows.Count - 1
            For c = 1 To DsFuncionarios.acompanhamento_dravevex.Columns.Count - 1

                DsFuncionarios.acompanhamento_dravevex.Rows(a).Item(c) = DBNull.Value

            Next
        Next

        DsFuncionarios.acompanhamento_dravevex.AcceptChanges()

        Return True

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        ' Both counters must be nonzero, because the projection divides by spTrabalhados and
        ' scales by spRestantes.
        If spTrabalhados.Value = 0 Then
            mensagem("Atenção!", "Informe os dias trabalhados.")
            spTrabalhados.Focus()

        ElseIf spRestantes.Value = 0 Then
            mensagem("Atenção!", "Informe os dias restantes.")
            spRestantes.Focus()
        Else

            limpa_grid_inicial()

            If carregar_vendas() = False Then

                Exit Sub

            End If

            ' The projection extends the month-to-date total at the same daily rate. For example,
            ' 30000 sold over 20 worked days with 10 remaining gives 10*30000/20 + 30000 = 45000,
            ' rounded to two decimals.
            Dim w_projecao As Single = 0

            For a = 0 To tbVendas.Rows.Count - 1
                With tbVendas.Rows(a)

                    w_projecao = (spRestantes.Value * .Item("total_vendas")) / spTrabalhados.Value
                    w_projecao = w_projecao + .Item("total_vendas")
                    w_projecao = Math.Round(w_projecao, 2)
                    .Item("projecao") = w_projecao

                End With
            Next

            tbVendas.AcceptChanges()

            ProjecaodravevexBindingSource.DataSource = tbVendas


            ' For each store in colunaaux, this finds its sales rows by cod_loja, chooses a band
            ' row from the projection, and adds one to the cell in that store's column. With the
            ' example above, 45000 lands in row 0.
            Dim linha As Integer
            For c = 0 To DsFuncionarios.colunaaux.Rows.Count - 1
                With DsFuncionarios.colunaaux.Rows(c)

                    For a = 0 To tbVendas.Rows.Count - 1

                        If .Item("cod_loja") = tbVendas.Rows(a).Item("cod_loja") Then

                            Dim t_valor = tbVendas.Rows(a).Item("projecao")

                            If t_valor >= 45000 Then
                                linha = 0
                            ElseIf t_valor >= 40000 AndAlso t_valor <= 44999.99 Then
                                linha = 1
                            ElseIf t_valor >= 36000 AndAlso t_valor <= 39999.99 Then
                                linha = 2
                            ElseIf t_valor > 32000 AndAlso t_valor <= 35999.99 Then
                                linha = 3
                            ElseIf t_valor <= 32000 Then
                                linha = 4
                            End If

                            ' The first hit in a cell turns DBNull into 1, because adding to
                            ' DBNull would fail.
                            If IsDBNull(DsFuncionarios.acompanhamento_dravevex.Rows(linha).Item(.Item("coluna"))) = True Then
                                DsFuncionarios.acompanhamento_dravevex.Rows(linha).Item(.Item("coluna")) = 1
                            Else
                                DsFuncionarios.acompanhamento_dravevex.Rows(linha).Item(.Item("coluna")) += 1
                            End If


                        End If


                    Next


                End With


            Next

            ' Each band's total adds the counts from column 1 up to the second-to-last column,
            ' skipping DBNull cells. This leaves out column 0 and the last column.
            Dim soma As Integer = 0
            For a = 0 To DsFuncionarios.acompanhamento_dravevex.Rows.Count - 1
                soma = 0
                For c = 1 To DsFuncionarios.acompanhamento_dravevex.Columns.Count - 2

                    If IsDBNull(DsFuncionarios.acompanhamento_dravevex.Rows(a).Item(c)) = False Then
                        soma += DsFuncionarios.acompanhamento_dravevex.Rows(a).Item(c)
                    End If

                Next
                DsFuncionarios.acompanhamento_dravevex.Rows(a).Item("total") = soma
            Next

            DsFuncionarios.acompanhamento_dravevex.AcceptChanges()

        End If

    End Sub

    ''' <summary>
    ''' Val reads the leading digits of the picker text, so "07" becomes 7. Text that does not start
    ''' with a number gives 0.
    ''' </summary>
    Public Function carregar_vendas() As Boolean

        Dim wmes As Integer = Val(cmbMes.Text)
        Dim wano As Integer = Val(cmbAno.Text)

        tbVendas.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                tbVendas = WebServiceLocal.dsFinanceiro_acompanhamento_dravevex(wn_wregcliente, wmes, wano)

            Else

                Dim wfrm As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wfrm = criar_obj_web(0)
                tbVendas = wfrm.dsFinanceiro_acompanhamento_dravevex(wn_wregcliente, wmes, wano)

            End If

            ' An empty result shows an error and returns False, and the caller then stops before
            ' any projection or tally.
            If tb_Vazia(tbVendas) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            fechar_aguardando()
            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        ' The report title combines the picked month and year, e.g. "Acompanhamento de Vendas -
        ' 07/2024".
        botao_imprimir(GridControl1, GridView1, "Acompanhamento de Vendas - " & cmbMes.Text & "/" & cmbAno.Text, True)


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing disposes the form, just as a failed load does.
        Me.Dispose()
    End Sub

End Class
