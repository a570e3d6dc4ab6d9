''' <summary>
''' Reports sales results grouped by the channel code of each sale's linked mp_pedido row, over a
''' chosen range of sale dates. On load it restores the saved grid layout, defaults the range to the
''' current month and fetches the channel list and the parameter table, closing the form if either
''' comes back empty. The search button describes a grouped SELECT in helper tables and sends it
''' either to the local service or to a SOAP client, depending on wc_tipoacesso. It then fills the
''' derived cost, result and markup columns in tbVenda before binding it. The grid's markup total is
''' computed from the column totals of net value and total cost rather than from the row markups.
''' </summary>
Public Class frmMP_ResultadoCanal
    Dim tbVenda As New DataTable
    Dim tbCanal As New DataTable
    Dim tbMPparametros As New DataTable
    ''' <summary>
    ''' Carries the markup total between the custom summary phases: reset at Start, overwritten at
    ''' Calculate and handed to the grid at Finalize.
    ''' </summary>
    Dim wn_mediamarkup As Single

    Private Sub frmMP_ResultadoCanal_Load(sender As Object, e As EventArgs) Handles Me.Load
        carregar_layout_grid(GridView1, Me.Name)
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        ' The form is disposed when loading fails because filtrar_vendas reads
        ' tbMPparametros.Rows(0) and cannot run without it.
        If carrega_dataset() = False Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Both branches make the same two calls with the same arguments; only the service object
    ''' differs. Every exit path closes the wait indicator before reporting an error.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbCanal.Rows.Clear()
        tbMPparametros.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCanal = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbMPparametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            Else
                Dim wsRet As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The freshly constructed client is replaced by the object that criar_obj_web(0)
                ' returns.
                wsRet = criar_obj_web(0)
                tbCanal = wsRet.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_canal", "codigo,descricao", "codigo", "")
                tbMPparametros = wsRet.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "cod_lojavirtual", "codigo", "")
            End If
            fechar_aguardando()
            ' Or evaluates both checks, so an empty result in either table aborts the load.
            If tb_Vazia(tbCanal) Or tb_Vazia(tbMPparametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Only the channel table is bound; the parameter table is kept for the store filter.
            MpcanalBindingSource.DataSource = tbCanal
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_vendas()

    End Sub
    Function filtrar_vendas() As Boolean
        Dim wd_emissao1 As Date = dtEmissao1.DateTime
        Dim wd_emissao2 As Date = dtEmissao2.DateTime

        Dim tbTABELAS As New DataTable("tabelas")
        Dim tbCAMPOS As New DataTable("campos")
        Dim tbJOIN As New DataTable("join")
        Dim tbWHERE As New DataTable("where")
        Dim tbORDER As New DataTable("order")
        Dim tbGROUP As New DataTable("group")
        tabelas_SELECT_criar(tbTABELAS, tbCAMPOS, tbJOIN, tbWHERE, tbORDER, tbGROUP)
        tabelas_SELECT_inserirtabela(tbTABELAS, "venda_item", "venda_item", 0)
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "mp_pedido.cod_canal")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "SUM(venda_item.qtde * venda_item.precocusto) as custoproduto")
        ' These zero columns are placeholders cast to decimal so that acertar_valoes has typed
        ' cells to write into after the query.
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "cast(0 as decimal) as resultado")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "cast(0 as decimal) as custooperacao")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "cast(0 as decimal) as custototal")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "cast(0 as decimal) as markup")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "SUM(venda_item.qtde * venda_item.precoliquido) as vlliquido")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "SUM(mp_pedido.vlapurarcomissao) as vlapurarcomissao")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "SUM(mp_pedido.vlapurarfrete) as vlapurarfrete")
        tabelas_SELECT_inserircampos(tbCAMPOS, "venda_item", "SUM(mp_pedido.vlapurartaxaitem) as vlapurartaxaitem")

        tabelas_SELECT_inserirjoin(tbJOIN, "venda_item", "inner join venda_cabec on venda_cabec.codigo =venda_item.cod_venda")
        tabelas_SELECT_inserirjoin(tbJOIN, "venda_item", "inner join mp_pedido on venda_cabec.codigo =mp_pedido.cod_venda")

        ' The store is taken from the first parameter row only. Both date bounds are inclusive,
        ' through >= and <=.
        tabelas_SELECT_inserirwhere(tbWHERE, "venda_item", "venda_cabec.cod_loja", "Int", tbMPparametros.Rows(0).Item("cod_lojavirtual"), Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbWHERE, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_emissao1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tbWHERE, "venda_item", "venda_cabec.dtvenda", "Date", 0, wd_emissao2, "", 0, False, "<=")

        tabelas_SELECT_inserirgroup(tbGROUP, "venda_item", "mp_pedido.cod_canal")


        tbVenda.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbVenda = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            Else
                Dim wsRet As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRet = criar_obj_web(0)
                tbVenda = wsRet.select_tabelas_padrao_unica(wn_wregcliente, tbTABELAS, tbCAMPOS, tbWHERE, tbJOIN, tbORDER, tbGROUP)
            End If

            ' An empty result counts as a failure, so the grid keeps its previous binding.
            If tb_Vazia(tbVenda) Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")

                Return False
            End If
            ' An argument of 0 makes acertar_valoes recompute every row.
            acertar_valoes(0)
            fechar_aguardando()
            ResultadompBindingSource.DataSource = tbVenda

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' With wn_linha 0 every row is processed; any other value recomputes only the row at that
    ''' index. Example: comissao 10, frete 5, taxa 2.346 and custoproduto 50 give custooperacao
    ''' 17.35 and custototal 67.35. With vlliquido 100, resultado is 32.65 and markup is 100 /
    ''' 67.35, rounded to 1.48.
    ''' </summary>
    Function acertar_valoes(wn_linha As Integer) As Boolean
        Dim wn_cont As Integer
        Dim wn_ini, wn_fim As Integer
        Dim wn_valor As Decimal
        wn_ini = 0
        wn_fim = tbVenda.Rows.Count - 1
        If wn_linha <> 0 Then
            wn_ini = wn_linha
            wn_fim = wn_linha
        End If

        For wn_cont = wn_ini To wn_fim
            With tbVenda.Rows(wn_cont)
                wn_valor = .Item("vlapurarcomissao") + .Item("vlapurarfrete") + .Item("vlapurartaxaitem")
                .Item("custooperacao") = Math.Round(wn_valor, 2)
                .Item("custototal") = .Item("custoproduto") + .Item("custooperacao")
                wn_valor = .Item("vlliquido") - .Item("custototal") - .Item("vlapurarcomissao") - .Item("vlapurarfrete") - .Item("vlapurartaxaitem")
                .Item("resultado") = .Item("vlliquido") - .Item("custototal")
                ' A total cost of zero yields a markup of 0 instead of a division by zero.
                If .Item("custototal") = 0 Then
                    wn_valor = 0
                Else
                    wn_valor = .Item("vlliquido") / .Item("custototal")
                End If
                .Item("markup") = Math.Round(wn_valor, 2)

            End With

        Next
        Return True
    End Function


    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' Printing is skipped when no query has produced rows.
        If tbVenda.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Apuração de Resultado - Por Canal", True)

    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        salvar_layout_grid(GridView1, Me.Name, True)

    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)

    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Only total summary items whose Tag converts to 1 are handled. Their value is total vlliquido
    ''' divided by total custototal, not an average of row markups. Example: rows 100/50 and 300/250
    ''' have markups 2.0 and 1.2, but the total gives 400/300, about 1.33.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate
        If e.IsTotalSummary = True Then
            Dim wn_tipo As Integer = System.Convert.ToInt32(e.Item.Tag)
            If wn_tipo <> 1 Then Exit Sub
            Select Case e.SummaryProcess
                Case DevExpress.Data.CustomSummaryProcess.Start
                    wn_mediamarkup = 0
                Case DevExpress.Data.CustomSummaryProcess.Calculate

                    ' The result does not depend on the current row. Each Calculate call reads
                    ' whatever the two column summaries currently hold.
                    wn_mediamarkup = retorna_valor_divisao("vlliquido", "custototal")
                Case DevExpress.Data.CustomSummaryProcess.Finalize
                    e.TotalValue = wn_mediamarkup

            End Select

        End If
    End Sub
    ''' <summary>
    ''' The first argument names the numerator column and the second the denominator. The function
    ''' returns 0 when the denominator's summary is 0, and returns the quotient as Single.
    ''' </summary>
    Function retorna_valor_divisao(wc_campo2 As String, wc_campo1 As String) As Single
        Dim wn_part1 As Single
        wn_part1 = 0
        If GridView1.Columns(wc_campo1).SummaryItem.SummaryValue <> 0 Then
            wn_part1 = GridView1.Columns(wc_campo2).SummaryItem.SummaryValue / GridView1.Columns(wc_campo1).SummaryItem.SummaryValue

        End If
        Return wn_part1

    End Function
End Class
