''' <summary>
''' Reports sales-based results for marketplace orders: it loads lookup tables, then queries sales
''' for a date range and works out cost, result and markup per order. On load, carrega_dataset fills
''' the channel, full-account, status and parameter tables, and the form closes itself if any of
''' them comes back empty. filtrar_vendas builds a grouped SELECT through the tabelas_SELECT helpers
''' and fetches tbVenda either from WebServiceLocal or from a SOAP client, depending on
''' wc_tipoacesso. acertar_valoes then fills the computed columns. A correction recomputes a single
''' row, and a custom grid total shows total net value divided by total cost.
''' </summary>
Public Class frmMP_ResultadoDetalhado
    Public tbVenda As New DataTable
    Dim tbCanal, tbContaFull, tbStatus, tbMPparametros As New DataTable
    Private Sub frmMP_ResultadoDetalhado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' The default date range is the current month, from its first to its last day.
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)

        If carrega_dataset() = False Then
            ' Lookup tables are required by the grid bindings and by the store filter in
            ' filtrar_vendas, so the form is closed rather than shown without them.
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    Function carrega_dataset() As Boolean
        tbCanal.Rows.Clear()
        tbContaFull.Rows.Clear()
        tbMPparametros.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                ' Only codigo and descricao are fetched for channels, ordered by codigo.
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaFull = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "codigo")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "mp_statuspedido", "codigo")
                ' Only cod_lojavirtual is read from the parameters table, and filtrar_vendas uses
                ' its first row.
                tbMPparametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is replaced by the one returned from criar_obj_web(0).
                wsRetaguarda = criar_obj_web(0)
                tbCanal = wsRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbContaFull = wsRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "mp_contafull", "codigo")
                tbStatus = wsRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "mp_statuspedido", "codigo")
                tbMPparametros = wsRetaguarda.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            End If
            fechar_aguardando()

            ' If any one of the four tables is empty, loading fails, so the first parameter row is
            ' guaranteed to exist before filtrar_vendas runs.
            If tb_Vazia(tbCanal) Or tb_Vazia(tbContaFull) Or tb_Vazia(tbStatus) Or tb_Vazia(tbMPparametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            Else
                MpcanalBindingSource.DataSource = tbCanal
                MpcontafullBindingSource.DataSource = tbContaFull
                MpstatuspedidoBindingSource.DataSource = tbStatus

                carrega_dataset = True
            End If
        Catch ex As Exception
            ' The waiting indicator is closed before the error message is shown, so it does not
            ' stay open behind the message.
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_vendas()
    End Sub
    Function filtrar_vendas() As Boolean
        Dim wn_dtemissao1 As Date = dtEmissao1.DateTime
        Dim wn_dtemissao2 As Date = dtEmissao2.DateTime

        Dim tb As New DataTable("tabelas")
        Dim tc As New DataTable("campos")
        Dim tj As New DataTable("join")
        Dim tw As New DataTable("where")
        Dim to_ As New DataTable("order")
        Dim tg As New DataTable("group")
        Call tabelas_SELECT_criar(tb, tc, tj, tw, to_, tg)

        Call tabelas_SELECT_inserirtabela(tb, "venda_item", "venda_item", 0)

        ' Product cost is summed per group as quantity times cost price, so each result row covers
        ' one whole order.
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "SUM(venda_item.qtde * venda_item.precocusto) as custoproduto")
        ' These zero columns exist only so the returned table already has the columns that
        ' acertar_valoes writes into.
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "cast(0 as decimal) as resultado")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "cast(0 as decimal) as custooperacao")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "cast(0 as decimal) as custototal")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "cast(0 as decimal) as markup")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "venda_cabec.codigo as codigo_venda")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.codigo as codigo_pedidomp")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "venda_cabec.dtvenda")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.fnome")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.cod_canal")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.conta_canal")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.cod_contafull")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.cod_status")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "SUM(venda_item.qtde * venda_item.precoliquido) as vlliquido")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.vlapurarcomissao")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.vlapurarfrete")
        Call tabelas_SELECT_inserircampos(tc, "venda_item", "mp_pedido.vlapurartaxaitem")

        Call tabelas_SELECT_inserirjoin(tj, "venda_item", "inner join venda_cabec on venda_cabec.codigo =venda_item.cod_venda")
        Call tabelas_SELECT_inserirjoin(tj, "venda_item", "inner join mp_pedido on venda_cabec.codigo =mp_pedido.cod_venda")


        ' Sales are limited to the store in cod_lojavirtual from the first row of tbMPparametros.
        Call tabelas_SELECT_inserirwhere(tw, "venda_item", "venda_cabec.cod_loja", "Int", tbMPparametros.Rows(0)("cod_lojavirtual"), Today, "", 0, False, "=")
        ' Both date bounds are inclusive (>= and <=).
        Call tabelas_SELECT_inserirwhere(tw, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtemissao1, "", 0, False, ">=")
        Call tabelas_SELECT_inserirwhere(tw, "venda_item", "venda_cabec.dtvenda", "Date", 0, wn_dtemissao2, "", 0, False, "<=")

        ' Every selected column that is not aggregated is listed here, so the two SUMs are taken
        ' per order.
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "venda_cabec.codigo")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.codigo")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "venda_cabec.dtvenda")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.fnome")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.cod_canal")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.conta_canal")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.cod_contafull")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.cod_status")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "venda_cabec.vlliquido")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.vlapurarcomissao")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.vlapurarfrete")
        Call tabelas_SELECT_inserirgroup(tg, "venda_item", "mp_pedido.vlapurartaxaitem")

        Call tabelas_SELECT_inserirorder(to_, "venda_item", "venda_cabec.dtvenda")

        tbVenda.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbVenda = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb, tc, tw, tj, to_, tg)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tbVenda = wsRetaguarda.select_tabelas_padrao_unica(wn_wregcliente, tb, tc, tw, tj, to_, tg)
            End If
            ' A period with no sales is reported through the same message as a failed query, and
            ' the grid binding is left unchanged.
            If tb_Vazia(tbVenda) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                filtrar_vendas = False
                Exit Function
            Else
                ' Computed columns are filled before binding, so the grid shows final values
                ' straight away.
                acertar_valoes(0)
                fechar_aguardando()
                ResultadompBindingSource.DataSource = tbVenda
                filtrar_vendas = True
            End If

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            filtrar_vendas = False
        End Try
    End Function
    ''' <summary>
    ''' An argument of zero recomputes every row, and any other value recomputes only that row.
    ''' Because of this, correcting row 0 recomputes the whole table.
    ''' </summary>
    Function acertar_valoes(wn_linha As Integer) As Boolean
        Dim wn_linha1 As Integer = 0
        ' By default the range covers all rows, from 0 to Count-1. With an empty table the loop
        ' does not run.
        Dim wn_linha2 As Integer = (tbVenda.Rows.Count - 1)
        Dim wn_contador As Integer
        Dim wn_valor As Decimal

        If wn_linha <> 0 Then
            wn_linha1 = wn_linha
            wn_linha2 = wn_linha
        End If

        For wn_contador = wn_linha1 To wn_linha2
            With tbVenda.Rows(wn_contador)
                ' Operation cost is the sum of the three marketplace charges: commission, freight
                ' and item fee.
                wn_valor = (.Item("vlapurarcomissao") + .Item("vlapurarfrete") + .Item("vlapurartaxaitem"))
                .Item("custooperacao") = Math.Round(wn_valor, 2)
                ' Total cost is built from the rounded operation cost. For example, product 80
                ' plus charges 10+5+2.5 gives operation 17.5 and a total of 97.5.
                .Item("custototal") = (.Item("custoproduto") + .Item("custooperacao"))
                wn_valor = (.Item("vlliquido") - .Item("custototal") - .Item("vlapurarcomissao") - .Item("vlapurarfrete") - .Item("vlapurartaxaitem"))

                ' Result is net value minus total cost. With net 150 and total 97.5, the result is
                ' 52.5.
                .Item("resultado") = (.Item("vlliquido") - .Item("custototal"))
                ' A zero total cost gives a markup of 0 instead of dividing by zero.
                If .Item("custototal") = 0 Then
                    wn_valor = 0
                Else
                    ' Markup is net value divided by total cost: 150/97.5 = 1.538, stored as 1.54.
                    wn_valor = (.Item("vlliquido") / .Item("custototal"))
                End If
                .Item("markup") = Math.Round(wn_valor, 2)

            End With
        Next
        Return True
    End Function

    Private Sub navCorrigir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCorrigir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        ' The grid row index is taken before the dialog opens and passed to acertar_valoes, so it
        ' must point to the same tbVenda row that the dialog edits.
        Dim wn_linha As Integer = wn_linhadev(GridView1)
        frmMP_ResultadoDetalhadoAlterar.ShowDialog()
        acertar_valoes(wn_linha)
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' Printing is skipped when no query has returned rows.
        If tbVenda.Rows.Count = 0 Then Exit Sub

        ' The printout is produced from the grid control and its view, with the report title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Apuração de Resultado - Detalhado", True)
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The saved layout is keyed by the form name, the same key that the Load handler uses to
        ' restore it.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' The stored layout for this form name is removed.
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Keeps the custom total between the Start, Calculate and Finalize phases of the summary
    ''' event.
    ''' </summary>
    Dim wn_mediamarkup As Single
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        ' Only total summaries whose item Tag is 1 get the custom markup, and group summaries are
        ' left alone.
        If e.IsTotalSummary Then
            Dim wn_tag As Integer = Convert.ToInt32(e.Item.Tag)
            If wn_tag = 1 Then
                Select Case e.SummaryProcess
                    Case DevExpress.Data.CustomSummaryProcess.Start
                        wn_mediamarkup = 0
                    Case DevExpress.Data.CustomSummaryProcess.Calculate
                        ' Each Calculate call overwrites the value with a ratio of column totals,
                        ' not a running sum. For example, net 300 over cost 200 gives 1.5, which
                        ' is an overall markup and not an average of the row markups.
                        wn_mediamarkup = retorna_valor_divisao("vlliquido", "custototal")
                    Case DevExpress.Data.CustomSummaryProcess.Finalize
                        e.TotalValue = wn_mediamarkup
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' The first argument is the numerator column and the second is the denominator, both read from
    ''' their column summary values. A zero denominator returns 0.
    ''' </summary>
    Function retorna_valor_divisao(wc_campo2 As String, wc_campo1 As String) As Single
        Dim wn_valor As Single = 0
        If GridView1.Columns.Item(wc_campo1).SummaryItem.SummaryValue <> 0 Then
            wn_valor = GridView1.Columns.Item(wc_campo2).SummaryItem.SummaryValue / GridView1.Columns.Item(wc_campo1).SummaryItem.SummaryValue
        End If

        Return wn_valor
    End Function

End Class
