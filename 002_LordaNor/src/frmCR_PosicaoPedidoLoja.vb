''' <summary>
''' Lists purchase-order items summed per order and store, with quantities and cost values ordered,
''' received and pending, filtered by a delivery or issue date range, an optional store and an
''' optional status exclusion. On load, carrega_dataset fetches the store list, the payment-term day
''' rows and an initial order query, using WebServiceLocal or a SOAP client depending on
''' wc_tipoacesso. The search button rebuilds the query from the filters, replaces tbPedidos and
''' then calls carregar_prazo_medio, which fills each row's prazomedio from tbFormaPagtoDias and
''' shows an order-value-weighted average in lblPrazoMedio. tbPedidos is shared by the grid binding,
''' the average and navPedido, which reads the focused row to open an order.
''' </summary>
Public Class frmCR_PosicaoPedidoLoja
    ''' <summary>
    ''' Feeds LojaBindingSource and is replaced wholesale by carrega_dataset, so its first row is
    ''' the store preselected on load.
    ''' </summary>
    Dim tbLojas As New DataTable
    ''' <summary>
    ''' Replaced by each query result; carregar_prazo_medio writes into its prazomedio column after
    ''' the search, so the grid shows computed values.
    ''' </summary>
    Dim tbPedidos As New DataTable
    ''' <summary>
    ''' Loaded once on form load with every column; carregar_prazo_medio matches its cod_formapagto
    ''' against each order and averages its qtde values.
    ''' </summary>
    Dim tbFormaPagtoDias As New DataTable
    Private Sub frmCR_PosicaoPedidoLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The saved layout is applied before any data is bound, keyed by the form's Name as in the
        ' save and delete buttons.
        carregar_layout_grid(GridView1, Name)

        If carrega_dataset() = False Then
            Exit Sub
        End If

        optData.EditValue = 1
        fraPeriodo.Text = "Período de Entrega"

        dtEmissao1.DateTime = primeiro_dia(Today)
        ' The start date is primeiro_dia(Today) moved back two months, widening the default range.
        dtEmissao1.DateTime = dtEmissao1.DateTime.AddMonths(-2)
        dtEmissao2.DateTime = ultimo_dia(Today)

        optLoja.EditValue = 1
        cmdLoja.Enabled = True

        cmdLoja.EditValue = tbLojas.Rows(0)("codigo")

        optTipoPedido.EditValue = 1

    End Sub
    ''' <summary>
    ''' The date picker and this form exchange values through stPegaData; confirma is reset first so
    ''' that closing the picker without confirming leaves both dates unchanged.
    ''' </summary>
    Private Sub GroupControl47_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraPeriodo.CustomButtonClick
        stPegaData.inicio = dtEmissao1.DateTime
        stPegaData.final = dtEmissao2.DateTime

        stPegaData.confirma = False
        ' Disposing the default instance before ShowDialog makes VB create a fresh one, so no
        ' state from an earlier opening is kept.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()

        If stPegaData.confirma = True Then
            dtEmissao1.DateTime = stPegaData.inicio
            dtEmissao2.DateTime = stPegaData.final
        End If

    End Sub
    ''' <summary>
    ''' Builds the query as six spec tables handed to the service, then loads stores, payment-term
    ''' days and orders; returns False when stores are missing or any call throws.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "pedcompra_item", "pedcompra_item", 0)

        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde) as qtd_pedida")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.recebido) as qtd_recebido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde - pedcompra_item.recebido) as qtd_pendente")

        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde * pedcompra_item.precocusto) as vl_pedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.recebido * pedcompra_item.precocusto) as vl_recebido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum((pedcompra_item.qtde - pedcompra_item.recebido) * pedcompra_item.precocusto) as vl_pendente")

        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "fornecedor.fantasia")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.dtemissao")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "formapagto.descricao as descricao_formapagto")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra_item.cod_loja")

        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo")

        ' Filters on cod_loja = -1 rather than applying the screen filters, so the initial grid
        ' holds only items with that store code; this query lacks cod_formapagto and prazomedio,
        ' and no average is computed here.
        tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra_item.cod_loja", "Int", -1, Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(tbOrder, "pedcompra_item", "dtemissao")
        tabelas_SELECT_inserirorder(tbOrder, "pedcompra_item", "codigopedido")

        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "fornecedor.fantasia")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.dtemissao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "formapagto.descricao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra_item.cod_loja")

        tbLojas.Rows.Clear()
        tbPedidos.Rows.Clear()

        lblPrazoMedio.Text = ""
        Try

            exibir_aguardando()

            ' "D" calls WebServiceLocal directly; otherwise the client from criar_obj_web(0)
            ' replaces the instance created on the line above it.
            If wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
                tbFormaPagtoDias = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "formapagto_dias", "*", "codigo", "")
                tbPedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbLojas = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia", "codigo", "")
                tbFormaPagtoDias = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "formapagto_dias", "*", "codigo", "")
                tbPedidos = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If


            fechar_aguardando()

            ' Only the store table is checked; an empty order result is accepted and bound.
            If tb_Vazia(tbLojas) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLojas
            PedidospendentesBindingSource.DataSource = tbPedidos

            Return True

        Catch ex As Exception
            ' The wait indicator is closed in the catch too, so it does not stay on screen after
            ' an error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Only the caption changes; which date column is filtered is read from optData when the search
    ''' runs.
    ''' </summary>
    Private Sub optData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optData.SelectedIndexChanged
        If optData.EditValue = 1 Then
            fraPeriodo.Text = "Período de Entrega"
        Else
            fraPeriodo.Text = "Período de Emissão"
        End If
    End Sub
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Value 1 means a single store chosen in cmdLoja; any other value leaves lojaSelecionada
        ' at 0, which adds no store condition.
        If optLoja.EditValue = 1 Then
            cmdLoja.Enabled = True

        Else
            cmdLoja.Enabled = False
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim lojaSelecionada As Integer = 0

        If optLoja.EditValue = 1 Then
            lojaSelecionada = cmdLoja.EditValue
        End If

        Dim datai, dataf As Date

        datai = dtEmissao1.DateTime
        dataf = dtEmissao2.DateTime

        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "pedcompra_item", "pedcompra_item", 0)

        ' Example for one item with qtde 10, recebido 4 and precocusto 2.5: qtd_pendente 6,
        ' vl_pedido 25, vl_recebido 10, vl_pendente 15, each summed over the order's items per
        ' store.
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde) as qtd_pedida")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.recebido) as qtd_recebido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde - pedcompra_item.recebido) as qtd_pendente")

        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.qtde * pedcompra_item.precocusto) as vl_pedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum(pedcompra_item.recebido * pedcompra_item.precocusto) as vl_recebido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "sum((pedcompra_item.qtde - pedcompra_item.recebido) * pedcompra_item.precocusto) as vl_pendente")

        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "fornecedor.fantasia")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.dtemissao")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "formapagto.descricao as descricao_formapagto")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra_item.cod_loja")
        ' cod_formapagto is needed by carregar_prazo_medio for matching, and prazomedio is a zero
        ' placeholder column it overwrites; both are also in the GROUP BY list below, as
        ' non-aggregated columns must be.
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "pedcompra.cod_formapagto")
        tabelas_SELECT_inserircampos(tbCampos, "pedcompra_item", "cast(0 as decimal) as prazomedio")

        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "pedcompra_item", "inner join formapagto on pedcompra.cod_formapagto=formapagto.codigo")

        ' Both bounds are inclusive, on dtentrega when optData is 1 and on dtemissao otherwise.
        If optData.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, datai, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra.dtentrega", "Date", 0, dataf, "", 0, False, "<=")
        Else
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra.dtemissao", "Date", 0, datai, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra.dtemissao", "Date", 0, dataf, "", 0, False, "<=")
        End If

        If lojaSelecionada <> 0 Then
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra_item.cod_loja", "Int", lojaSelecionada, Today, "", 0, False, "=")
        End If

        ' Option 1 drops orders whose cod_status is 3; any other option keeps every status.
        If optTipoPedido.EditValue = 1 Then
            tabelas_SELECT_inserirwhere(tbWhere, "pedcompra_item", "pedcompra.cod_status", "Int", 3, Today, "", 0, False, "<>")
        End If

        tabelas_SELECT_inserirorder(tbOrder, "pedcompra_item", "dtemissao")
        tabelas_SELECT_inserirorder(tbOrder, "pedcompra_item", "codigopedido")

        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.codigo")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.codigopedido")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "fornecedor.fantasia")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.dtemissao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.dtentrega")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "formapagto.descricao")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserirgroup(tbGroup, "pedcompra_item", "pedcompra.cod_formapagto")

        lblPrazoMedio.Text = ""
        ' Clearing column filters keeps an earlier grid filter from hiding rows of the new result.
        GridView1.ClearColumnsFilter()
        ' The bound table's rows are cleared before the query, so if the query fails or returns
        ' nothing the grid shows an empty list.
        tbPedidos.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbPedidos = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPedidos = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If

            fechar_aguardando()

            ' An empty result ends the search here, so carregar_prazo_medio is not run and
            ' lblPrazoMedio stays blank.
            If tb_Vazia(tbPedidos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            PedidospendentesBindingSource.DataSource = tbPedidos

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

        carregar_prazo_medio()

    End Sub
    Private Sub navPedido_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navPedido.LinkClicked

        If Not linha_valida(GridView1) Then Exit Sub

        ' The focused grid row is mapped by wn_linhadev to a row of tbPedidos, whose codigo and
        ' fantasia are handed to the order form through stPedido and stFornecedor.
        With tbPedidos.Rows(wn_linhadev(GridView1))
            stPedido.codigo = .Item("codigo")
            stPedido.confirma = False
            stFornecedor.fantasia = .Item("fantasia")

            ' The order form is opened for viewing only, with baseloja off, and confirma reset
            ' before showing.
            stPedido.somentevisualizar = True
            stPedido.baseloja = False

        End With

        frmPedidoCompra.ShowDialog()

    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked

        botao_imprimir(GridControl1, GridView1, "Pedidos Pendentes", True)

    End Sub
    ''' <summary>
    ''' Two passes: first each order gets the mean of the qtde values of its payment term's day
    ''' rows, then the label shows those means weighted by vl_pedido; returns False on an empty
    ''' table and leaves the label as the caller cleared it.
    ''' </summary>
    Function carregar_prazo_medio() As Boolean

        If tbPedidos.Rows.Count = 0 Then
            Return False
        End If

        Dim l, n, m, t As Integer

        Dim tt As Single = 0
        Dim tt1 As Single = 0

        exibir_aguardando()

        For l = 0 To (tbPedidos.Rows.Count - 1)
            With tbPedidos.Rows(l)

                ' m counts matching day rows and t sums their qtde; both restart for every order.
                ' Example: a term with rows 30, 60 and 90 gives m 3, t 180 and prazomedio 60.
                m = 0 : t = 0
                For n = 0 To (tbFormaPagtoDias.Rows.Count - 1)
                    If .Item("cod_formapagto") = tbFormaPagtoDias.Rows(n).Item("cod_formapagto") Then
                        m += 1
                        t += tbFormaPagtoDias.Rows(n).Item("qtde")
                    End If
                Next

                ' A term with no day rows leaves m at 0, and this branch writes 0 instead of
                ' dividing; it also gives 0 when the matching qtde values sum to 0.
                If t = 0 Then
                    .Item("prazomedio") = 0
                Else
                    .Item("prazomedio") = t / m
                End If

            End With
        Next

        ' Example: order A with vl_pedido 1000 and prazomedio 60, order B with 500 and 30, gives
        ' tt 1500 and tt1 75000, so the label shows 50,00.
        For l = 0 To (tbPedidos.Rows.Count - 1)
            With tbPedidos.Rows(l)

                tt += .Item("vl_pedido")
                tt1 += .Item("prazomedio") * .Item("vl_pedido")

            End With
        Next

        ' With a total order value of 0 a fixed "0,00" is shown, which also avoids dividing by
        ' zero.
        If tt = 0 Then
            lblPrazoMedio.Text = "0,00"
        Else
            lblPrazoMedio.Text = Format(tt1 / tt, "n2")
        End If

        fechar_aguardando()
        Return True

    End Function
    ''' <summary>
    ''' Disposing closes the form; the default instance is recreated on its next use.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Stores the grid's current columns and filters under the form's Name, which the load
        ' handler reads back.
        salvar_layout_grid(GridView1, Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Name, True)
    End Sub
End Class
