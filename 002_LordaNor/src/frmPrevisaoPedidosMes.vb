''' <summary>
''' Builds a month-by-month forecast of purchase-order payments for a delivery-date range,
''' optionally filtered by buyer and store. On load it fetches payment terms, installment day
''' offsets, buyers and stores. It uses the local service when wc_tipoacesso is "D" and a SOAP
''' client otherwise. The search button fetches the orders and finds the earliest first-installment
''' month. It then labels twelve consecutive grid columns from that month and records each label in
''' tbCaption. Each order's installments are spread into those columns and totalled. The order
''' matters: tbCaption must be filled before the values are placed, and totals must exist before
''' zero rows are removed.
''' </summary>
Public Class frmPrevisaoPedidosMes

    ''' <summary>
    ''' Payment terms keyed by "codigo"; "descricao" feeds the prazo column and "qtdevezes" is the
    ''' divisor for each installment value.
    ''' </summary>
    Private tbFormas As New DataTable
    ''' <summary>
    ''' One row per installment of a payment term, linked by cod_formapagto, holding the day offset
    ''' "qtde" added to the delivery date.
    ''' </summary>
    Private tbFormasDias As New DataTable
    Private tbComprador As New DataTable
    Private tbLoja As New DataTable
    Private tbPedidos As New DataTable
    ''' <summary>
    ''' Maps each grid column name (mes01..mes12) to its caption text; coloca_valor_coluna uses the
    ''' caption as the lookup key to find a column.
    ''' </summary>
    Private tbCaption As New DataTable
    ''' <summary>
    ''' Earliest first-installment month as a yyyymm integer; determinar_primeiro_mes sets it and
    ''' retorna_caption counts months from it.
    ''' </summary>
    Private wn_primeiromes As Integer

    Private Sub frmPrevisaoPedidosMes_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The layout key is the form name, the same key that cmdSalvarLayout and cmdExcluirLayout
        ' use.
        carregar_layout_grid(GridView1, Me.Name)
        ' If any lookup table fails to load, the form is disposed before any control is set up.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        criar_relacao_colunas()
        ' The default range is the whole current month.
        dtEntregaInicio.DateTime = primeiro_dia(Today)
        dtEntregaFinal.DateTime = ultimo_dia(Today)
        ' Option value 2 means no filter, so each combo starts disabled. It is still preset to the
        ' first row, which carregar_dataset guarantees exists.
        optComprador.EditValue = 2
        cmdComprador.Enabled = False
        cmdComprador.EditValue = tbComprador.Rows(0)("codigo")
        optLoja.EditValue = 2
        cmbLoja.Enabled = False
        cmbLoja.EditValue = tbLoja.Rows(0)("codigo")
        optCalculo.EditValue = True
        optData.EditValue = False
        optZerados.EditValue = True
    End Sub

    Public Function criar_relacao_colunas() As Boolean
        ' Resets the schema. preencher_relacao_colunas assumes this table has exactly these two
        ' columns and starts with no rows.
        tbCaption.Columns.Clear()
        tbCaption.Rows.Clear()
        tbCaption.Columns.Add("nomecoluna", GetType(String))
        tbCaption.Columns.Add("mesano", GetType(String))
        Return True
    End Function

    Public Function carregar_dataset() As Boolean
        tbFormas.Rows.Clear()
        tbFormasDias.Rows.Clear()
        tbComprador.Rows.Clear()
        tbLoja.Rows.Clear()

        Try
            exibir_aguardando()
            ' Access type "D" calls the local service directly; any other type builds a SOAP
            ' client. Both branches request the same four tables with the same arguments.
            If wc_tipoacesso = "D" Then
                tbFormas = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "codigo")
                tbFormasDias = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto_dias", "qtde")
                tbComprador = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
                tbLoja = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbFormas = ws.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "codigo")
                tbFormasDias = ws.carrega_cadastro_padrao(wn_wregcliente, "formapagto_dias", "qtde")
                tbComprador = ws.carrega_cadastro_padrao(wn_wregcliente, "comprador", "descricao")
                tbLoja = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
            End If
            fechar_aguardando()
            ' Every table must be non-empty. Load reads Rows(0) of tbComprador and tbLoja right
            ' after this check.
            If tb_Vazia(tbFormas) Or tb_Vazia(tbFormasDias) Or tb_Vazia(tbComprador) Or tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CompradorBindingSource.DataSource = tbComprador
            LojaBindingSource.DataSource = tbLoja
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wd_entreginicio, wd_entregfinal As Date
        Dim wn_comprador, wn_loja As Integer
        wd_entreginicio = data_sem_hora(dtEntregaInicio.DateTime)
        wd_entregfinal = data_sem_hora(dtEntregaFinal.DateTime)
        ' Zero is sent to the service when the buyer option is not 1; the same applies to the
        ' store below.
        wn_comprador = 0
        If optComprador.EditValue = 1 Then
            wn_comprador = cmdComprador.EditValue
        End If
        wn_loja = 0
        If optLoja.EditValue = 1 Then
            wn_loja = cmbLoja.EditValue
        End If
        ' Clearing all three tables is required. distribuir_pedidos adds rows by index, and
        ' preencher_relacao_colunas writes tbCaption rows 0 to 11, so leftovers from a previous
        ' search would misalign both.
        tbPedidos.Rows.Clear()
        tbCaption.Rows.Clear()
        DsFinanceito.previsao_pedido_mes.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPedidos = WebServiceLocal.dsFinanceiro_previsao_pedidos_mes_saldo(wn_wregcliente, wd_entreginicio, wd_entregfinal, _
                                                                                    wn_comprador, optCalculo.EditValue, optData.EditValue, wn_loja)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPedidos = ws.dsFinanceiro_previsao_pedidos_mes_saldo(wn_wregcliente, wd_entreginicio, wd_entregfinal, _
                                                                       wn_comprador, optCalculo.EditValue, optData.EditValue, wn_loja)
            End If
            fechar_aguardando()
            If tb_Vazia(tbPedidos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' A result with no rows ends the search silently. The grid stays cleared and no error
            ' is shown.
            If tbPedidos.Rows.Count = 0 Then
                Exit Sub
            End If
            ' This must run first because it fills tbCaption; otherwise coloca_valor_coluna finds
            ' no column and places nothing.
            determinar_primeiro_mes()
            distribuir_pedidos()
            ' Zero-total rows are removed only after distribuir_pedidos has computed each row's
            ' "total".
            If optZerados.EditValue = False Then
                eliminar_zerados()
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    Public Function determinar_primeiro_mes() As Boolean
        Dim wc_primeiromes As String
        Dim wn_primeiromes2, wn_aux As Integer
        ' This initial value from the first order's ano/mes is always overwritten below by the
        ' minimum over all rows.
        wc_primeiromes = strzeron(tbPedidos.Rows(0)("ano"), 4) & strzeron(tbPedidos.Rows(0)("mes"), 2)
        wn_primeiromes = wc_primeiromes
        wn_primeiromes2 = 999999
        wn_aux = 0
        Dim i As Integer
        ' Each order gives the yyyymm of its delivery date plus the first installment's day
        ' offset. Because the year digits come first, a December value compares below the
        ' following January. For example, a delivery on day 25 with a 10-day first installment
        ' counts in the next month.
        For i = 0 To tbPedidos.Rows.Count - 1
            With tbPedidos.Rows(i)
                wn_aux = retorna_mes_ano_primeira(.Item("dtentrega"), .Item("cod_formapagto"))
            End With
            If wn_aux < wn_primeiromes2 Then
                wn_primeiromes2 = wn_aux
            End If
        Next
        wn_primeiromes = wn_primeiromes2
        ' Column captions depend on the month just found, so they must be refreshed after it is
        ' set.
        preencher_relacao_colunas()
        Return True
    End Function
    Public Function preencher_relacao_colunas() As Boolean
        ' Twelve consecutive months starting at wn_primeiromes. Offset 0 labels mes01 and offset
        ' 11 labels mes12.
        GridView1.Columns("mes01").Caption = retorna_caption(0)
        GridView1.Columns("mes02").Caption = retorna_caption(1)
        GridView1.Columns("mes03").Caption = retorna_caption(2)
        GridView1.Columns("mes04").Caption = retorna_caption(3)
        GridView1.Columns("mes05").Caption = retorna_caption(4)
        GridView1.Columns("mes06").Caption = retorna_caption(5)
        GridView1.Columns("mes07").Caption = retorna_caption(6)
        GridView1.Columns("mes08").Caption = retorna_caption(7)
        GridView1.Columns("mes09").Caption = retorna_caption(8)
        GridView1.Columns("mes10").Caption = retorna_caption(9)
        GridView1.Columns("mes11").Caption = retorna_caption(10)
        GridView1.Columns("mes12").Caption = retorna_caption(11)
        ' Rows are added and then addressed by fixed indexes 0 to 11, which holds only because the
        ' caller cleared tbCaption.
        tbCaption.Rows.Add()
        tbCaption.Rows(0)("nomecoluna") = "mes01"
        tbCaption.Rows(0)("mesano") = retorna_caption(0)
        tbCaption.Rows.Add()
        tbCaption.Rows(1)("nomecoluna") = "mes02"
        tbCaption.Rows(1)("mesano") = retorna_caption(1)
        tbCaption.Rows.Add()
        tbCaption.Rows(2)("nomecoluna") = "mes03"
        tbCaption.Rows(2)("mesano") = retorna_caption(2)
        tbCaption.Rows.Add()
        tbCaption.Rows(3)("nomecoluna") = "mes04"
        tbCaption.Rows(3)("mesano") = retorna_caption(3)
        tbCaption.Rows.Add()
        tbCaption.Rows(4)("nomecoluna") = "mes05"
        tbCaption.Rows(4)("mesano") = retorna_caption(4)
        tbCaption.Rows.Add()
        tbCaption.Rows(5)("nomecoluna") = "mes06"
        tbCaption.Rows(5)("mesano") = retorna_caption(5)
        tbCaption.Rows.Add()
        tbCaption.Rows(6)("nomecoluna") = "mes07"
        tbCaption.Rows(6)("mesano") = retorna_caption(6)
        tbCaption.Rows.Add()
        tbCaption.Rows(7)("nomecoluna") = "mes08"
        tbCaption.Rows(7)("mesano") = retorna_caption(7)
        tbCaption.Rows.Add()
        tbCaption.Rows(8)("nomecoluna") = "mes09"
        tbCaption.Rows(8)("mesano") = retorna_caption(8)
        tbCaption.Rows.Add()
        tbCaption.Rows(9)("nomecoluna") = "mes10"
        tbCaption.Rows(9)("mesano") = retorna_caption(9)
        tbCaption.Rows.Add()
        tbCaption.Rows(10)("nomecoluna") = "mes11"
        tbCaption.Rows(10)("mesano") = retorna_caption(10)
        tbCaption.Rows.Add()
        tbCaption.Rows(11)("nomecoluna") = "mes12"
        tbCaption.Rows(11)("mesano") = retorna_caption(11)
        Return True
    End Function
    Public Function retorna_mes_ano_primeira(wd_data As Date, wn_codforma As Integer) As Integer
        Dim wc_data2 As String
        Dim wn_dias As Integer
        Dim wn_retorno As Integer
        ' This initial value is replaced below. The result is always the yyyymm of the delivery
        ' date shifted by the first offset.
        wn_retorno = wn_primeiromes
        wn_dias = retorna_primeira_qtd_dias(wn_codforma)
        wd_data = wd_data.AddDays(wn_dias)
        wc_data2 = strzeron(wd_data.Year, 4) & strzeron(wd_data.Month, 2)
        wn_retorno = wc_data2
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Returns the "qtde" of the first row in table order matching the payment term. It returns 0
    ''' when there is no match, so the delivery month itself is used.
    ''' </summary>
    Public Function retorna_primeira_qtd_dias(wn_codforma As Integer) As Integer
        Dim wn_retorno As Integer
        Dim i As Integer
        wn_retorno = 0
        For i = 0 To tbFormasDias.Rows.Count - 1
            With tbFormasDias.Rows(i)
                If .Item("cod_formapagto") = wn_codforma Then
                    wn_retorno = .Item("qtde")
                    Exit For
                End If
            End With
        Next
        Return wn_retorno
    End Function
    Public Function retorna_caption(wn_soma As Integer) As String
        Dim wc_primeiro, wc_ano, wc_mes, wc_primeirodia, wc_retorno As String
        Dim wn_mes As Integer
        Dim wd_primeiro As Date
        ' The yyyymm integer is turned into a string, split into year and month, and rebuilt as
        ' day 1 of that month. The implicit string-to-Date conversion reads it in the current
        ' culture's date order.
        wc_primeiro = wn_primeiromes
        wc_ano = Mid(wc_primeiro, 1, 4)
        wc_mes = Mid(wc_primeiro, 5, 2)
        wc_primeirodia = "01/" + wc_mes + "/" + wc_ano
        wd_primeiro = wc_primeirodia
        ' With wn_soma = 3 and a start month of 11, AddMonths rolls over to month 2 of the next
        ' year.
        wd_primeiro = wd_primeiro.AddMonths(wn_soma)
        wn_mes = strzeron(wd_primeiro.Month, 2)
        wc_ano = strzeron(wd_primeiro.Year, 4)
        ' This format must match the key built in coloca_valor_coluna, or no value will find its
        ' column.
        wc_retorno = mes_abreviado(wn_mes) + "/" + wc_ano
        Return wc_retorno
    End Function
    Public Function distribuir_pedidos() As Boolean
        Dim i As Integer
        Dim wn_total As Single
        ' Output row i mirrors order row i; distribuir_meses and coloca_valor_coluna rely on that
        ' shared index.
        For i = 0 To tbPedidos.Rows.Count - 1
            DsFinanceito.previsao_pedido_mes.Rows.Add()
            With DsFinanceito.previsao_pedido_mes.Rows(i)
                ' This shows the order's own month and year from the query, not the installment
                ' months.
                .Item("mes") = mes_abreviado(tbPedidos.Rows(i)("mes")) + "/" & tbPedidos.Rows(i)("ano")
                .Item("pedido") = tbPedidos.Rows(i)("codigopedido")
                .Item("marca") = tbPedidos.Rows(i)("fantasia")
                .Item("prazo") = find_dataset(tbFormas, "codigo", "descricao", tbPedidos.Rows(i)("cod_formapagto"))
                .Item("codigo") = tbPedidos.Rows(i)("codigo")
                .Item("cod_fornecedor") = tbPedidos.Rows(i)("cod_fornecedor")
                distribuir_meses(i)
            End With
        Next
        ' Totals add only the values that landed inside the twelve columns. Empty (DBNull) columns
        ' are skipped, and installments outside the window never enter the total.
        wn_total = 0
        For i = 0 To DsFinanceito.previsao_pedido_mes.Rows.Count - 1
            With DsFinanceito.previsao_pedido_mes.Rows(i)
                wn_total = 0
                If IsDBNull(.Item("mes01")) = False Then
                    wn_total = wn_total + .Item("mes01")
                End If
                If IsDBNull(.Item("mes02")) = False Then
                    wn_total = wn_total + .Item("mes02")
                End If
                If IsDBNull(.Item("mes03")) = False Then
                    wn_total = wn_total + .Item("mes03")
                End If
                If IsDBNull(.Item("mes04")) = False Then
                    wn_total = wn_total + .Item("mes04")
                End If
                If IsDBNull(.Item("mes05")) = False Then
                    wn_total = wn_total + .Item("mes05")
                End If
                If IsDBNull(.Item("mes06")) = False Then
                    wn_total = wn_total + .Item("mes06")
                End If
                If IsDBNull(.Item("mes07")) = False Then
                    wn_total = wn_total + .Item("mes07")
                End If
                If IsDBNull(.Item("mes08")) = False Then
                    wn_total = wn_total + .Item("mes08")
                End If
                If IsDBNull(.Item("mes09")) = False Then
                    wn_total = wn_total + .Item("mes09")
                End If
                If IsDBNull(.Item("mes10")) = False Then
                    wn_total = wn_total + .Item("mes10")
                End If
                If IsDBNull(.Item("mes11")) = False Then
                    wn_total = wn_total + .Item("mes11")
                End If
                If IsDBNull(.Item("mes12")) = False Then
                    wn_total = wn_total + .Item("mes12")
                End If
                .Item("total") = wn_total
            End With
        Next

        Return True
    End Function
    Public Function distribuir_meses(ByVal x As Integer) As Boolean
        Dim wd_Entrega, wd_pvencimento As Date
        Dim i, qtdedias, qtdevezes As Integer
        '===================== PEGA INFORMAÇÕES DA PRIMEIRA PARCELA
        wd_Entrega = tbPedidos.Rows(x)("dtentrega")
        qtdedias = 0
        qtdevezes = find_dataset(tbFormas, "codigo", "qtdevezes", tbPedidos.Rows(x)("cod_formapagto"))
        For i = 0 To tbFormasDias.Rows.Count - 1
            With tbFormasDias.Rows(i)
                If .Item("cod_formapagto") = tbPedidos.Rows(x)("cod_formapagto") Then
                    qtdedias = .Item("qtde")
                    wd_pvencimento = wd_Entrega.AddDays(qtdedias)
                    ' Each installment adds vltotal / qtdevezes, rounded to 2 places. For example,
                    ' 1000 with qtdevezes 3 and offsets 30, 60 and 90 puts 333.33 in each of the
                    ' due months. If two installments fall in the same month, they add up in one
                    ' column.
                    coloca_valor_coluna(tbPedidos.Rows(x)("vltotal"), qtdevezes, wd_pvencimento, x)
                End If
            End With
        Next
        Return True
    End Function
    Public Function coloca_valor_coluna(wn_valortotal As Single, wn_qtdvezes As Integer, _
                                        wd_datavence As Date, wn_linha As Integer) As Boolean
        Dim wn_mes As Integer
        Dim wc_ano, wc_coluna As String
        Dim i As Integer
        Dim wn_valorcoluna As Single
        wn_mes = wd_datavence.Month
        wc_ano = strzeron(wd_datavence.Year, 4)
        wc_coluna = ""
        ' Every caption row is checked. Since the twelve months are consecutive, at most one can
        ' match the due month.
        For i = 0 To tbCaption.Rows.Count - 1
            With tbCaption.Rows(i)
                If .Item("mesano") = mes_abreviado(wn_mes) + "/" + wc_ano Then
                    wc_coluna = .Item("nomecoluna")
                End If
            End With
        Next
        ' A due month outside the twelve-month window is skipped, and the value is not recorded
        ' anywhere.
        If wc_coluna = "" Then
            Return False
        End If
        wn_valorcoluna = 0
        ' The value is added to what earlier installments of the same order already placed in this
        ' column.
        If IsDBNull(DsFinanceito.previsao_pedido_mes.Rows(wn_linha).Item(wc_coluna)) = False Then
            wn_valorcoluna = DsFinanceito.previsao_pedido_mes.Rows(wn_linha).Item(wc_coluna)
        End If
        DsFinanceito.previsao_pedido_mes.Rows(wn_linha).Item(wc_coluna) = wn_valorcoluna + System.Math.Round(wn_valortotal / wn_qtdvezes, 2)
        Return True
    End Function
    Public Function eliminar_zerados() As Boolean
        Dim i As Integer
        With DsFinanceito.previsao_pedido_mes
            ' Rows added by distribuir_pedidos are still in the Added state, so Delete removes
            ' them from the collection at once. Iterating from the end keeps the indexes of the
            ' rows not yet visited valid.
            For i = .Rows.Count - 1 To 0 Step -1
                With .Rows(i)
                    ' Only an exact zero total is removed. This includes orders whose installments
                    ' all fell outside the window.
                    If .Item("total") = 0 Then
                        .Delete()
                    End If
                End With
            Next
            ' Commits the removals so the table holds only the remaining rows.
            .AcceptChanges()
        End With
        Return True
    End Function

    ''' <summary>
    ''' Reads the order from the grid's own table at the grid's row index, so rows removed by
    ''' eliminar_zerados do not shift it.
    ''' </summary>
    Private Sub navPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedido.LinkClicked
        ' Without a valid selected row, the grid's row index could not be used to read the table.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' The order code and supplier name are passed through shared structures that
        ' frmPedidoCompra reads. It opens in view-only mode with no store base.
        stPedido.codigo = DsFinanceito.previsao_pedido_mes.Rows(wn_linhadev(GridView1))("codigo")
        stPedido.confirma = False
        stFornecedor.fantasia = DsFinanceito.previsao_pedido_mes.Rows(wn_linhadev(GridView1))("marca")
        stPedido.baseloja = False
        stPedido.somentevisualizar = True
        frmPedidoCompra.ShowDialog()
    End Sub

    Private Sub navFornecedor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFornecedor.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' cod_fornecedor was copied into this row in distribuir_pedidos so the supplier can be
        ' opened from it. The form opens with operation "A" and the save button shown.
        stFornecedor.codigo = DsFinanceito.previsao_pedido_mes.Rows(wn_linhadev(GridView1))("cod_fornecedor")
        stFornecedor.operacao = "A"
        stFornecedor.confirma = False
        stFornecedor.mostrarbotaosalvar = True
        frmFornecedorManutencao.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Dim tit As String
        ' The title repeats the filters in effect: the date range always, and the buyer and store
        ' only when their option is 1.
        tit = "Previsão de Pagamento de Pedidos por Mês - Período " + format_data(dtEntregaInicio.DateTime) + " até " + format_data(dtEntregaFinal.DateTime)
        If optComprador.EditValue = 1 Then
            tit = tit + " - Comprador: " + cmdComprador.Text
        End If
        If optLoja.EditValue = 1 Then
            tit = tit + " - Loja: " + cmbLoja.Text
        End If
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, tit, True)
    End Sub

    Private Sub optComprador_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComprador.SelectedIndexChanged
        ' Value 2 means all buyers. This matches SimpleButton5_Click, which reads the combo only
        ' when the option is 1.
        If optComprador.EditValue = 2 Then
            cmdComprador.Enabled = False
        Else
            cmdComprador.Enabled = True
        End If
    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Same rule for stores: the combo is enabled only when the option is not 2.
        If optLoja.EditValue = 2 Then
            cmbLoja.Enabled = False
        Else
            cmbLoja.Enabled = True
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Saves under the form name so carregar_layout_grid restores this layout on the next load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' Removes the layout stored under the form name.
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
