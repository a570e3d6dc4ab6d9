' Lets a user pick a store and a date range, fetches commission and prize data for it from either
' a local service object or a SOAP client, and works out each seller's prizes and amounts to pay.
' On load, carregar_dataset fills the store lookup; the calculate button then queries the service
' into dsConsulta and runs four steps in a fixed order over the shared
' DsFinanceito.agrupado_vendedor table. The steps are preencher_tabela_local, determinar_pontas,
' calcular_premios and finalizar_premios. The order matters: ranking must exist before the ranking
' prize is looked up, and every prize column must be filled before they are summed. A user whose
' record carries a store code is locked to that store, sees fewer panels and can only query recent
' periods.
Partial Public Class frmComissoesPremios
    Inherits DevExpress.XtraEditors.XtraForm

#Region "DESABILITAR FECHAMENTO DO FORMULARIO"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starts from the base parameters and ORs in CP_NOCLOSE_BUTTON, so all other class
            ' style bits are kept and only the close button is turned off.
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
#End Region

    Private Sub frmComissoesPremios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        dtInicio.DateTime = Rotinas.primeiro_dia(Today)
        dtFinal.DateTime = Rotinas.ultimo_dia(Today)
        lblTK.Text = ""
        lblPA.Text = ""
        optVendedor.EditValue = 1
        optCasa.EditValue = False
        ' If the store list can't be loaded, the form disposes itself and stops here, so none of
        ' the setup below runs.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' A nonzero store code counts as True. That user is pinned to their own store, replacing
        ' the first-row default set by carregar_dataset, and the seller, house, detail and
        ' configuration panels are hidden.
        If stUsuario.cod_loja Then
            LookUpEdit2.EditValue = stUsuario.cod_loja
            LookUpEdit2.Enabled = False
            fraVendedores.Visible = False
            fraCasa.Visible = False
            navDetalhe.Visible = False
            navConfiguracoes.Visible = False
        Else
            LookUpEdit2.Enabled = True
            fraVendedores.Visible = True
            fraCasa.Visible = True
            navDetalhe.Visible = True
            navConfiguracoes.Visible = True
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        ' Cleared first so a failed or empty load never leaves stale stores bound to the lookup.
        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls the in-process WebServiceLocal object; any other value goes
            ' through the SOAP client that criar_obj_web(0) returns.
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.dsCadastros_loja_resumo_todas(wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLoja = ws.dsCadastros_loja_resumo_todas(wn_wregcliente)
            End If
            fechar_aguardando()

            ' An empty result is reported and returned as False, and the Load handler then
            ' disposes the form.
            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja

            ' Defaults the lookup to the first store row; this is only reached when the table has
            ' rows.
            LookUpEdit2.EditValue = tbLoja.Rows(0).Item("codigo")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim mesmo_mes As Boolean = False
        Dim mes_inicio As Integer = dtInicio.DateTime.Month
        Dim ano_inicio As Integer = dtInicio.DateTime.Year
        ' True only when month and year both match. A range that crosses into the next month gives
        ' False, and so does the same month in different years.
        If dtInicio.DateTime.Month = dtFinal.DateTime.Month And dtInicio.DateTime.Year = dtFinal.DateTime.Year Then mesmo_mes = True
        Dim dini As Date = data_sem_hora(dtInicio.DateTime)
        Dim dfin As Date = data_sem_hora(dtFinal.DateTime)

        ' Store-bound users may not start a query more than six months before today; other users
        ' have no limit.
        If stUsuario.cod_loja Then
            If dini < (Today.AddMonths(-6)) Then
                mensagem("Atenção!", "Período inválido para consulta.")
                Exit Sub
            End If
        End If

        ' Must start empty: preencher_tabela_local adds rows and then addresses them as Rows(i),
        ' which assumes row i is the one just added.
        DsFinanceito.agrupado_vendedor.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsConsulta = WebServiceLocal.dsComissoesPremios(wn_wregcliente, dini, dfin, LookUpEdit2.EditValue, mesmo_mes, optVendedor.EditValue, optCasa.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsConsulta = ws.dsComissoesPremios(wn_wregcliente, dini, dfin, LookUpEdit2.EditValue, mesmo_mes, optVendedor.EditValue, optCasa.EditValue)
            End If

            ' A result with no tables at all is treated as a failed query, and the calculation
            ' steps are skipped.
            If dsConsulta.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Order is required. The local table is filled first, then ranking writes colocacao,
            ' then the ranking and metric prizes are looked up, and last the totals are computed
            ' from those prizes.
            preencher_tabela_local()
            determinar_pontas()
            calcular_premios()
            finalizar_premios()

            fechar_aguardando()

            VendedorBindingSource.DataSource = dsConsulta.Tables("vendedores")

            ' With no pieces in the pieces summary, all three labels show zero and the divisions
            ' by attendances below are not attempted.
            If GridView1.Columns("pecas").SummaryItem.SummaryValue = 0 Then
                lblTK.Text = "0,00"
                lblPA.Text = "0"
                lblComissao.Text = "0,00"
            Else
                Dim vcomissao As Single = 0
                If GridView1.Columns("vendas").SummaryItem.SummaryValue <> 0 Then
                    ' Overall commission percentage is the total to pay over total sales. For
                    ' example, 1500 to pay on 30000 in sales gives 5.00; with zero sales it stays
                    ' 0.
                    vcomissao = (GridView1.Columns("valorpagar").SummaryItem.SummaryValue * 100) / GridView1.Columns("vendas").SummaryItem.SummaryValue
                    vcomissao = Math.Round(vcomissao, 2)
                End If
                ' TK is sales per attendance, with two decimals. PA is pieces per attendance,
                ' shown with three decimals.
                lblTK.Text = Format(GridView1.Columns("vendas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n2")
                lblPA.Text = Format(GridView1.Columns("pecas").SummaryItem.SummaryValue / GridView1.Columns("atendimentos").SummaryItem.SummaryValue, "n3")
                lblComissao.Text = Format(vcomissao, "n2")
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Public Function preencher_tabela_local() As Boolean
        Dim valorcomissao As Single = 0
        ' Rows.Count is used as a Boolean. When the config table has any row, the first row's
        ' default commission percentage is used, otherwise 0.
        If dsConsulta.Tables("loja_configcomissao").Rows.Count Then valorcomissao = dsConsulta.Tables("loja_configcomissao").Rows(0).Item("comissaopadrao")
        Dim vend As DataRow
        ' Builds one local row per "consulta" row at the same index, so the devolver_ helpers
        ' receive the index i of the seller being processed.
        For i As Integer = 0 To dsConsulta.Tables("consulta").Rows.Count - 1
            vend = dsConsulta.Tables("consulta").Rows(i)
            DsFinanceito.agrupado_vendedor.Rows.Add()
            DsFinanceito.agrupado_vendedor.Rows(i).Item("vendas") = devolver_vendas(i)
            DsFinanceito.agrupado_vendedor.Rows(i).Item("qtde_total") = vend.Item("qtde_total")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("qtde_vendas") = vend.Item("qtde_vendas")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valor_total") = vend.Item("valor_total")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("cod_vendedor") = vend.Item("cod_vendedor")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valor_PA") = devolver_pa(i)
            ' Reads back the "vendas" value set a few lines above, so that assignment has to stay
            ' before this one.
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valor_TM") = devolver_tm(i, DsFinanceito.agrupado_vendedor.Rows(i).Item("vendas"))

            DsFinanceito.agrupado_vendedor.Rows(i).Item("meta") = devolver_meta_vendedor(LookUpEdit2.EditValue, vend.Item("cod_vendedor"))
            DsFinanceito.agrupado_vendedor.Rows(i).Item("qtde_totalsemtroca") = vend.Item("qtde_totalsemtroca")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("qtde_vendassemtroca") = vend.Item("qtde_vendassemtroca")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("pecas") = devolver_pecas(i)
            DsFinanceito.agrupado_vendedor.Rows(i).Item("atendimentos") = devolver_atendimentos(i)
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valor_basecalculo") = vend.Item("valor_basecalculo")
            DsFinanceito.agrupado_vendedor.Rows(i).Item("salariobase") = devolver_salario_base(i)

            ' Every prize and result column starts at zero; calcular_premios and finalizar_premios
            ' overwrite these later.
            DsFinanceito.agrupado_vendedor.Rows(i).Item("premio") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("premioe") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ppa") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ppae") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ptm") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ptme") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ppecas") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ppecase") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("patende") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("patendee") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("pponta") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ppontae") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("ptotal") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valorpagar") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("mediacomissao") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("colocacao") = 0
            DsFinanceito.agrupado_vendedor.Rows(i).Item("percentualmeta") = 0


            ' Standard commission is sales times the default percentage over 100, rounded to
            ' cents. For example, 10000 at 3 gives 300.00.
            DsFinanceito.agrupado_vendedor.Rows(i).Item("valor_comissao") = Math.Round((DsFinanceito.agrupado_vendedor.Rows(i).Item("vendas") * valorcomissao) / 100, 2)


            vend = Nothing
        Next
        ' Marks the freshly built rows as unchanged.
        DsFinanceito.agrupado_vendedor.AcceptChanges()
        Return True
    End Function

    Public Function determinar_pontas() As Boolean
        ' Works on a two-column copy of seller code and sales, so sorting never reorders the real
        ' table.
        Dim agrupado_vendedor_aux As New DataTable
        agrupado_vendedor_aux.Columns.Add("cod_vendedor", GetType(Integer))
        agrupado_vendedor_aux.Columns.Add("vendas", GetType(Single))
        Dim vend As DataRow
        For i As Integer = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            vend = DsFinanceito.agrupado_vendedor.Rows(i)
            agrupado_vendedor_aux.Rows.Add()
            agrupado_vendedor_aux.Rows(i).Item("cod_vendedor") = vend.Item("cod_vendedor")
            agrupado_vendedor_aux.Rows(i).Item("vendas") = vend.Item("vendas")
            vend = Nothing
        Next
        Dim v_vendas1 As Single = 0
        Dim v_cod1 As Integer = 0
        Dim v_vendas2 As Single = 0
        Dim v_cod2 As Integer = 0

        ' Bubble sort into descending sales: each pass swaps adjacent rows when the left one sells
        ' less. Sales of 100, 300 and 200 end up as 300, 200, 100. Equal sales are never swapped,
        ' so ties keep their original order and still get different positions.
        For y As Integer = 0 To agrupado_vendedor_aux.Rows.Count - 1
            For i As Integer = 0 To agrupado_vendedor_aux.Rows.Count - 1
                vend = agrupado_vendedor_aux.Rows(i)
                ' Skips the last row, which has no neighbour at i + 1.
                If (i <= (agrupado_vendedor_aux.Rows.Count - 2)) Then
                    If vend.Item("vendas") < agrupado_vendedor_aux.Rows(i + 1).Item("vendas") Then
                        v_vendas1 = vend.Item("vendas")
                        v_cod1 = vend.Item("cod_vendedor")
                        v_vendas2 = agrupado_vendedor_aux.Rows(i + 1).Item("vendas")
                        v_cod2 = agrupado_vendedor_aux.Rows(i + 1).Item("cod_vendedor")
                        vend.Item("vendas") = v_vendas2
                        vend.Item("cod_vendedor") = v_cod2
                        agrupado_vendedor_aux.Rows(i + 1).Item("vendas") = v_vendas1
                        agrupado_vendedor_aux.Rows(i + 1).Item("cod_vendedor") = v_cod1
                    End If
                End If
                vend = Nothing
            Next
        Next
        ' Placement is the seller's 1-based position in the sorted copy. If a seller code appears
        ' twice, both rows take the position of the later match.
        For y As Integer = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            Dim vend2 As DataRow = DsFinanceito.agrupado_vendedor.Rows(y)
            For i As Integer = 0 To agrupado_vendedor_aux.Rows.Count - 1
                If agrupado_vendedor_aux.Rows(i).Item("cod_vendedor") = vend2.Item("cod_vendedor") Then
                    vend2.Item("colocacao") = i + 1
                End If
            Next
            vend2 = Nothing
        Next
        DsFinanceito.agrupado_vendedor.AcceptChanges()
        Return True
    End Function
    Public Function calcular_premios() As Boolean
        ' For each metric (sales, PA, TM, pieces, attendances), the value is looked up twice in
        ' that metric's store table, once for the "premio" column and once for "premioespecial".
        ' The ranking prizes use the placement from determinar_pontas instead.
        For i As Integer = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            Dim vend As DataRow = DsFinanceito.agrupado_vendedor.Rows(i)
            vend("premio") = devolver_premio_tabela(vend.Item("vendas"), "loja_premio", "premio")
            vend("premioe") = devolver_premio_tabela(vend.Item("vendas"), "loja_premio", "premioespecial")
            vend("ppa") = devolver_premio_tabela(vend.Item("valor_PA"), "loja_pa", "premio")
            vend("ppae") = devolver_premio_tabela(vend.Item("valor_PA"), "loja_pa", "premioespecial")
            vend("ptm") = devolver_premio_tabela(vend.Item("valor_TM"), "loja_tm", "premio")
            vend("ptme") = devolver_premio_tabela(vend.Item("valor_TM"), "loja_tm", "premioespecial")
            vend("ppecas") = devolver_premio_tabela(vend.Item("pecas"), "loja_pecas", "premio")
            vend("ppecase") = devolver_premio_tabela(vend.Item("pecas"), "loja_pecas", "premioespecial")
            vend("patende") = devolver_premio_tabela(vend.Item("atendimentos"), "loja_atendimentos", "premio")
            vend("patendee") = devolver_premio_tabela(vend.Item("atendimentos"), "loja_atendimentos", "premioespecial")
            vend("pponta") = devolver_premio_ponta(vend.Item("colocacao"), "loja_ponta", "premio")
            vend("ppontae") = devolver_premio_ponta(vend.Item("colocacao"), "loja_ponta", "premioespecial")
            vend = Nothing
        Next
        Return True
    End Function
    Public Function finalizar_premios() As Boolean
        Dim valor_final As Single = 0
        Dim valor_final2 As Single = 0
        Dim valor_final3 As Single = 0
        Dim valor_final4 As Single = 0

        For i As Integer = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            Dim vend As DataRow = DsFinanceito.agrupado_vendedor.Rows(i)
            ' Reset for every seller. Otherwise, when sales or goal is zero, the previous seller's
            ' average and goal percentage would be carried into this row.
            valor_final = 0
            valor_final2 = 0
            valor_final3 = 0
            valor_final4 = 0

            ' ptotal is the sum of all twelve regular and special prize columns, rounded to cents.
            valor_final += vend.Item("premio")
            valor_final += vend.Item("premioe")
            valor_final += vend.Item("ppa")
            valor_final += vend.Item("ppae")
            valor_final += vend.Item("ptm")
            valor_final += vend.Item("ptme")

            valor_final += vend.Item("ppecas")
            valor_final += vend.Item("ppecase")

            valor_final += vend.Item("patende")
            valor_final += vend.Item("patendee")

            valor_final += vend.Item("pponta")
            valor_final += vend.Item("ppontae")

            valor_final = Math.Round(valor_final, 2)

            ' valorpagar is the prize total plus the base salary.
            valor_final2 = valor_final + vend.Item("salariobase")
            valor_final2 = Math.Round(valor_final2, 2)

            ' Average commission is the amount to pay as a percentage of sales. For example, 900
            ' on 18000 gives 5.00; with no sales it is 0.
            If vend.Item("vendas") <> 0 Then
                valor_final3 = (valor_final2 * 100) / vend.Item("vendas")
                valor_final3 = Math.Round(valor_final3, 2)
            End If


            ' Goal achievement is sales as a percentage of the goal. For example, 12000 against a
            ' goal of 10000 gives 120.00; with a zero goal it is 0.
            If vend.Item("meta") <> 0 Then
                valor_final4 = (100 * vend.Item("vendas")) / vend.Item("meta")
                valor_final4 = Math.Round(valor_final4, 2)
            End If

            vend.Item("ptotal") = valor_final
            vend.Item("valorpagar") = valor_final2
            vend.Item("mediacomissao") = valor_final3

            vend.Item("percentualmeta") = valor_final4

            vend = Nothing
        Next

        Dim vsomador_comissao As Single = 0

        ' Second pass, made after valorpagar is final for every row.
        For i As Integer = 0 To DsFinanceito.agrupado_vendedor.Rows.Count - 1
            Dim vend As DataRow = DsFinanceito.agrupado_vendedor.Rows(i)

            ' Salary top-up is base salary minus standard commission, floored at zero. For
            ' example, 1500 salary and 1200 commission gives 300.00, while 1800 commission gives
            ' 0.
            vsomador_comissao = vend.Item("salariobase") - vend.Item("valor_comissao")
            vsomador_comissao = Math.Round(vsomador_comissao, 2)
            If vsomador_comissao < 0 Then vsomador_comissao = 0

            vend.Item("complemento_salarial") = vsomador_comissao

            ' Commission top-up is the amount to pay minus standard commission. It is not floored,
            ' so it can be negative.
            vsomador_comissao = vend.Item("valorpagar") - vend.Item("valor_comissao")
            vsomador_comissao = Math.Round(vsomador_comissao, 2)
            vend.Item("complemento_comissao") = vsomador_comissao

            vend = Nothing
        Next


        Return True
    End Function

End Class
