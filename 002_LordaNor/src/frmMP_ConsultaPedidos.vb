''' <summary>
''' Lists orders in a fiscal-date range and works out a tax debit, credit and net amount for each
''' one. On load, the form reads a per-state ICMS rate table into tbICMS. The search button asks the
''' server, either through WebServiceLocal or a SOAP client depending on wc_tipoacesso, for an order
''' table and a per-order cost total, both stored in dsPedidos. preencher_icms_impostos then fills
''' each order row's computed columns by looking up the state rate in tbICMS and the order cost in
''' the item table. Only after that is the order table bound to the grid, so the grid shows the
''' computed values.
''' </summary>
Public Class frmMP_ConsultaPedidos
    Dim tbICMS As New DataTable
    Dim dsPedidos As New DataSet
    Private Sub frmMP_ConsultaPedidos_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' The default filter covers the current month, from primeiro_dia to ultimo_dia of Today.
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        ' Without the rate table, every ICMS lookup would return 0, so the form closes itself
        ' instead of opening.
        If carrega_dataset() = False Then Me.Dispose()
    End Sub
    ''' <summary>
    ''' Fills tbICMS from the "nfe_estados" table. retorna_icms later reads its "sigla" and "icms"
    ''' columns. Returns False and shows a message if the call throws or the table comes back empty.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbICMS.Rows.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbICMS = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_estados", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbICMS = ws.carrega_cadastro_padrao(wn_wregcliente, "nfe_estados", "codigo")
            End If
            fechar_aguardando()

            If tb_Vazia(tbICMS) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_notas()
    End Sub
    ''' <summary>
    ''' Describes two SELECTs in one set of tables, keyed by table name. They return the "mp_pedido"
    ''' and "mp_pedidoitem" tables of dsPedidos. Both SELECTs use the same status and date
    ''' conditions, so the cost sums cover exactly the listed orders.
    ''' </summary>
    Public Function filtrar_notas() As Boolean

        Dim wd_dtdoc1 As Date = dtEmissao1.DateTime
        Dim wd_dtdoc2 As Date = dtEmissao2.DateTime

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        tabelas_SELECT_inserirtabela(tabelas, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_pedido.codigo")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "dtintegracao")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "dtcompra")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "dtfiscal")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "fnome")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "mp_canal.descricao as descricao_canal")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "vlsubtotal")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "vlfrete")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "vldesconto")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "vloutras")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "vltotal")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "festado")
        ' A missing invoice link becomes 0, and preencher_icms_impostos uses 0 to mean no debit.
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "isnull(cod_notavenda,0) as notavenda")
        ' These zero columns only reserve room in the returned table. preencher_icms_impostos
        ' overwrites them for each row.
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "cast(0 as decimal) as custoproduto")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "cast(0 as decimal) as icms")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "cast(0 as decimal) as debito")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "cast(0 as decimal) as credito")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "cast(0 as decimal) as recolhido")
        tabelas_SELECT_inserircampos(campos, "mp_pedido", "original_id")

        tabelas_SELECT_inserirjoin(join, "mp_pedido", "inner join mp_canal on mp_pedido.cod_canal=mp_canal.codigo")

        tabelas_SELECT_inserirwhere(where, "mp_pedido", "cod_status", "Int", 19, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "dtfiscal", "Date", 0, wd_dtdoc1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "mp_pedido", "dtfiscal", "Date", 0, wd_dtdoc2, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(order, "mp_pedido", "dtfiscal")


        tabelas_SELECT_inserirtabela(tabelas, "mp_pedidoitem", "mp_pedidoitem", 0)
        ' One row per order: the sum of unit cost times quantity over its items. The inner joins
        ' drop any item whose product or model-colour record is missing.
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "sum(modelo_cor.precocusto * mp_pedidoitem.qtd) as custototal")
        tabelas_SELECT_inserircampos(campos, "mp_pedidoitem", "mp_pedidoitem.cod_pedido")

        tabelas_SELECT_inserirjoin(join, "mp_pedidoitem", "inner join mp_pedido on mp_pedidoitem.cod_pedido=mp_pedido.codigo")
        tabelas_SELECT_inserirjoin(join, "mp_pedidoitem", "inner join produto on mp_pedidoitem.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(join, "mp_pedidoitem", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")

        tabelas_SELECT_inserirwhere(where, "mp_pedidoitem", "mp_pedido.cod_status", "Int", 19, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(where, "mp_pedidoitem", "mp_pedido.dtfiscal", "Date", 0, wd_dtdoc1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "mp_pedidoitem", "mp_pedido.dtfiscal", "Date", 0, wd_dtdoc2, "", 0, False, "<=")

        tabelas_SELECT_inserirgroup(grupo, "mp_pedidoitem", "mp_pedidoitem.cod_pedido")

        ' Clearing the old tables means a failed call cannot leave a previous result in place.
        dsPedidos.Tables.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsPedidos = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsPedidos = ws.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If
            fechar_aguardando()

            ' An empty DataSet means the query produced nothing usable. Its rows are then neither
            ' computed nor bound.
            If dsPedidos.Tables.Count = 0 Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            preencher_icms_impostos()
            ListapedidosBindingSource.DataSource = dsPedidos.Tables("mp_pedido")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills the computed columns in every order row. Example: subtotal 200 with a state rate of 18
    ''' gives a debit of 36. A cost of 100 gives a credit of 12, fixed at 12%, and the amount
    ''' collected is 24. With notavenda 0, the debit is 0 and the amount collected is -12.
    ''' </summary>
    Public Function preencher_icms_impostos() As Boolean

        Dim wn_ind As Integer
        Dim wn_icms As Single
        Dim wn_custoproduto As Single

        exibir_aguardando()
        For wn_ind = 0 To dsPedidos.Tables("mp_pedido").Rows.Count - 1

            With dsPedidos.Tables("mp_pedido").Rows(wn_ind)

                wn_icms = retorna_icms(.Item("festado"))
                ' Matches the order's "codigo" against "cod_pedido" in the grouped item table.
                wn_custoproduto = retorna_custoproduto(.Item("codigo"))

                .Item("icms") = wn_icms
                .Item("custoproduto") = wn_custoproduto
                If .Item("notavenda") = 0 Then
                    .Item("debito") = 0
                Else
                    .Item("debito") = (.Item("vlsubtotal") * wn_icms / 100)
                End If
                .Item("credito") = (wn_custoproduto * 12 / 100)
                .Item("recolhido") = .Item("debito") - .Item("credito")

            End With

        Next
        fechar_aguardando()
        Return True
    End Function
    ''' <summary>
    ''' Scans tbICMS in order and stops at the first row whose "sigla" equals the state. A state
    ''' that is not found yields 0, which makes the debit 0.
    ''' </summary>
    Public Function retorna_icms(ByVal wc_estado As String) As Single
        Dim ln_ind As Integer
        Dim ln_icms As Single = 0

        For ln_ind = 0 To tbICMS.Rows.Count - 1
            With tbICMS.Rows(ln_ind)
                If .Item("sigla") = wc_estado Then
                    ln_icms = .Item("icms")
                    Exit For
                End If
            End With
        Next
        Return ln_icms
    End Function
    ''' <summary>
    ''' Returns the first "custototal" whose "cod_pedido" matches. An order with no surviving item
    ''' row yields 0, and therefore a credit of 0.
    ''' </summary>
    Public Function retorna_custoproduto(ByVal wn_codigo As Integer) As Single
        Dim ln_ind As Integer
        Dim wn_custoproduto As Single = 0

        For ln_ind = 0 To dsPedidos.Tables("mp_pedidoitem").Rows.Count - 1
            With dsPedidos.Tables("mp_pedidoitem").Rows(ln_ind)
                If .Item("cod_pedido") = wn_codigo Then
                    wn_custoproduto = .Item("custototal")
                    Exit For
                End If
            End With
        Next
        Return wn_custoproduto
    End Function
    Private Sub navPDF_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The DataSet starts with no tables, so before the first successful search the lookup
        ' returns Nothing. In that case, and when no rows came back, nothing is printed.
        If dsPedidos.Tables("mp_pedido") Is Nothing OrElse dsPedidos.Tables("mp_pedido").Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Listagem de Pedidos Finalizados", False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's name, which is also the name used to load it in
        ' the Load handler.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub
    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
