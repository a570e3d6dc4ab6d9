' Prints one purchase order, the one whose code is in stPedido.codigo, as a DevExpress report
' preview. On Load, carrega_dataset reads the header tables and the list of stores that have items
' on the order, and carregar_logo decodes the logo. When SimpleButton1 is clicked, the store
' choice in RadioGroup1 decides how carregar_datasets is called: for all stores, for one store, or
' once per store. carregar_datasets fills tbtamanho, tbpedido_item and tbpedido_item_loja.
' gerar_relatorio then turns those rows into one line per model and colour, with one column per
' size, named through nome_coluna, and shows rptPedidoCompra. The form-level DataTables are the
' shared state, so carregar_datasets must succeed before each gerar_relatorio call, because the
' report reads whatever those fields currently hold.
Imports DevExpress.XtraReports.UI

Public Class frmImprimirPedido

    ''' <summary>
    ''' Form-level tables shared by every method. The first five and tblogo are loaded once by
    ''' carrega_dataset. tbtamanho, tbpedido_item and tbpedido_item_loja are reloaded by
    ''' carregar_datasets for each report. The loaders assign new DataTable objects to these fields,
    ''' so the instances created here are replaced on the first load.
    ''' </summary>
    Dim tbparametros As New DataTable
    Dim tbLoja As New DataTable
    Dim tbpedcompra As New DataTable
    Dim tbfornecedor As New DataTable
    Dim tbFormapagto As New DataTable
    Dim tbtamanho As New DataTable
    Dim tbpedido_item As New DataTable
    Dim tbpedido_item_loja As New DataTable
    Dim tblogo As New DataTable
    ''' <summary>
    ''' If loading fails, an error has already been shown, so the form disposes itself and returns
    ''' before the logo is read.
    ''' </summary>
    Private Sub frmImprimirPedido_Load(sender As Object, e As EventArgs) Handles Me.Load
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If
        carregar_logo()
    End Sub


    '==========================================================================
    Function carrega_dataset() As Boolean
        '==========================================================================

        tbparametros.Rows.Clear()
        ' Clears existing rows before reloading. The loader calls below then assign fresh table
        ' objects to the same fields.
        tbLoja.Rows.Clear()
        tbpedcompra.Rows.Clear()
        tbfornecedor.Rows.Clear()
        tbFormapagto.Rows.Clear()
        tbtamanho.Rows.Clear()
        tbpedido_item.Rows.Clear()
        tbpedido_item_loja.Rows.Clear()
        tblogo.Rows.Clear()

        ' The six descriptor tables hold the table, field, join, where, order and group parts of
        ' one SELECT. The tabelas_SELECT_ helpers fill them, and all six are passed together to
        ' select_tabelas_padrao_unica.
        Dim tbtab_cadastro As New DataTable("tabelas")
        Dim tbcampos_cadastro As New DataTable("campos")
        Dim tbjoin_cadastro As New DataTable("join")
        Dim tbwhere_cadastro As New DataTable("where")
        Dim tborder_cadastro As New DataTable("order")
        Dim tbgroup_cadastro As New DataTable("group")
        tabelas_SELECT_criar(tbtab_cadastro, tbcampos_cadastro, tbjoin_cadastro, tbwhere_cadastro, tborder_cadastro, tbgroup_cadastro)

        ' Lists each store that has items on this order, one row per store because of the group by
        ' code and name, sorted by store name. The result fills tbLoja, which feeds LookUpEdit1
        ' and the one-report-per-store loop in SimpleButton1_Click.
        tabelas_SELECT_inserirtabela(tbtab_cadastro, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "loja.codigo")
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "loja.fantasia")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro, "pedcompra_item", "inner join loja on pedcompra_item.cod_loja=loja.codigo")
        tabelas_SELECT_inserirwhere(tbwhere_cadastro, "pedcompra_item", "pedcompra_item.cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(tborder_cadastro, "pedcompra_item", "loja.fantasia")

        tabelas_SELECT_inserirgroup(tbgroup_cadastro, "pedcompra_item", "loja.codigo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro, "pedcompra_item", "loja.fantasia")

        Try
            ' The waiting indicator is opened here and closed both after the fetch and in the
            ' Catch, so a failed query does not leave it open.
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the loader functions are called directly; any other value
            ' sends the same calls, in the same order, through the SOAP client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbparametros = carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbLoja = select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro, tbcampos_cadastro, tbwhere_cadastro, tbjoin_cadastro, tborder_cadastro, tbgroup_cadastro)
                tbpedcompra = carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
                ' The supplier and payment-method lookups read row 0 of tbpedcompra. If the order
                ' is not found, that access throws, and the Catch shows the exception message and
                ' returns False.
                tbfornecedor = carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", tbpedcompra.Rows(0).Item("cod_fornecedor"))
                tbFormapagto = carrega_cadastro_padrao_int(wn_wregcliente, "formapagto", "codigo", "codigo", tbpedcompra.Rows(0).Item("cod_formapagto"))
                ' The logo comes from the store flagged deposito=1. tblogo is left out of the
                ' emptiness check below, because carregar_logo copes with a missing row.
                tblogo = carrega_cadastro_query(wn_wregcliente, "select logo from loja where deposito=1")
            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cliente = criar_obj_web(0)             'servidor
                tbparametros = cliente.carrega_cadastro_padrao(wn_wregcliente, "parametros", "codigo")
                tbLoja = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro, tbcampos_cadastro, tbwhere_cadastro, tbjoin_cadastro, tborder_cadastro, tbgroup_cadastro)
                tbpedcompra = cliente.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
                tbfornecedor = cliente.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor", "codigo", "codigo", tbpedcompra.Rows(0).Item("cod_fornecedor"))
                tbFormapagto = cliente.carrega_cadastro_padrao_int(wn_wregcliente, "formapagto", "codigo", "codigo", tbpedcompra.Rows(0).Item("cod_formapagto"))
                tblogo = cliente.carrega_cadastro_query(wn_wregcliente, "select logo from loja where deposito=1")
            End If
            fechar_aguardando()

            ' Or, not OrElse, so every tb_Vazia call runs. Any one empty table aborts loading with
            ' a generic message. The size and item tables are not checked here because they are
            ' filled later, per report.
            If tb_Vazia(tbparametros) Or tb_Vazia(tbLoja) Or tb_Vazia(tbpedcompra) Or _
                tb_Vazia(tbfornecedor) Or tb_Vazia(tbFormapagto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carrega_dataset = False
                Exit Function
            End If

            ' Binds the loaded tables to the form's binding sources. LookUpEdit1 is then
            ' positioned on its first store.
            parametrosBindingSource2.DataSource = tbparametros
            LojaBindingSource.DataSource = tbLoja
            pedidoBindingSource.DataSource = tbpedcompra
            fornecedorBindingSource.DataSource = tbfornecedor
            formapagtoBindingSource1.DataSource = tbFormapagto
            TamanhoBindingSource.DataSource = tbtamanho
            pedidoitemBindingSource.DataSource = tbpedido_item
            pedidoitemlojaBindingSource.DataSource = tbpedido_item_loja

            ' Defaults: first store selected, all-stores mode with the store picker disabled
            ' (matching RadioGroup1_SelectedIndexChanged), price mode 1 and totals mode 1.
            LookUpEdit1.ItemIndex = 0

            RadioGroup1.EditValue = 1
            LookUpEdit1.Enabled = False

            RadioGroup2.EditValue = 1

            RadioGroup3.EditValue = 1

            carrega_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carrega_dataset = False
        End Try
        'FimTry

    End Function
    'FimFunction

    '==========================================================================
    Public Function nome_coluna(wc_tipo As String, wn_codigotamanho As Integer) As String
        '==========================================================================

        nome_coluna = ""

        ' Linear search of tbtamanho for the row whose codigo_tamanho equals wn_codigotamanho.
        ' Tipo "n" returns that row's header column name; any other tipo returns its quantity
        ' column name. An unknown size returns "". For example, if the size is the third row of
        ' tbtamanho, carregar_datasets named it n03/q03, so nome_coluna("q", that code) gives the
        ' q column of position 3.
        Dim wn_cont As Integer

        With tbtamanho
            wn_cont = 0
            While wn_cont <= tbtamanho.Rows.Count - 1
                Dim MyRow4 As DataRow
                MyRow4 = tbtamanho.Rows(wn_cont)
                If MyRow4("codigo_tamanho") = wn_codigotamanho Then
                    If wc_tipo = "n" Then
                        nome_coluna = MyRow4("nomecolunan")
                    Else
                        nome_coluna = MyRow4("nomecolunaq")
                    End If
                    Exit While
                End If
                MyRow4 = Nothing
                wn_cont = wn_cont + 1
            End While
        End With


    End Function
    'FimFunction


    '==========================================================================
    Function carregar_datasets(wn_codigoloja As Integer) As Boolean
        '==========================================================================

        Dim wn_loja_de As Integer = 0
        ' A store code of 0 means all stores: no cod_loja filter is added and the per-store query
        ' runs. A non-zero code adds a cod_loja filter to all three queries and skips the
        ' per-store query.
        Dim wn_loja_ate As Integer = 10000
        ' Rows are cleared first so that a query which is not re-run, such as tbpedido_item_loja
        ' when one store is chosen, leaves an empty table rather than the previous report's rows.
        tbtamanho.Rows.Clear()
        tbpedido_item.Rows.Clear()
        tbpedido_item_loja.Rows.Clear()

        If wn_codigoloja <> 0 Then
            wn_loja_de = wn_codigoloja
            wn_loja_ate = wn_codigoloja
        End If

        Dim wn_cont As Integer

        'select tamanho

        Dim tbtab_cadastro As New DataTable("tabelas")
        Dim tbcampos_cadastro As New DataTable("campos")
        Dim tbjoin_cadastro As New DataTable("join")
        Dim tbwhere_cadastro As New DataTable("where")
        Dim tborder_cadastro As New DataTable("order")
        Dim tbgroup_cadastro As New DataTable("group")
        tabelas_SELECT_criar(tbtab_cadastro, tbcampos_cadastro, tbjoin_cadastro, tbwhere_cadastro, tborder_cadastro, tbgroup_cadastro)

        ' Size query: the distinct sizes used by this order's items, optionally for one store,
        ' sorted by tamanho.ordem. The two CAST('' AS varchar) fields add empty
        ' nomecolunan/nomecolunaq columns, which are filled after loading. The alias
        ' descrica_tamanho is spelled exactly as gerar_relatorio reads it.
        tabelas_SELECT_inserirtabela(tbtab_cadastro, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "tamanho.codigo as codigo_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "tamanho.descricao as descrica_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "CAST('' AS varchar) AS nomecolunan")
        tabelas_SELECT_inserircampos(tbcampos_cadastro, "pedcompra_item", "CAST('' AS varchar) AS nomecolunaq")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro, "pedcompra_item", "inner join produto on produto.codigo=pedcompra_item.cod_produto")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro, "pedcompra_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirwhere(tbwhere_cadastro, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        If wn_loja_de <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere_cadastro, "pedcompra_item", "pedcompra_item.cod_loja", "Int", wn_loja_de, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirorder(tborder_cadastro, "pedcompra_item", "tamanho.ordem")

        tabelas_SELECT_inserirgroup(tbgroup_cadastro, "pedcompra_item", "tamanho.codigo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro, "pedcompra_item", "tamanho.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro, "pedcompra_item", "tamanho.ordem")


        Dim tbtab_cadastro_item As New DataTable("tabelas")
        Dim tbcampos_cadastro_item As New DataTable("campos")
        Dim tbjoin_cadastro_item As New DataTable("join")
        Dim tbwhere_cadastro_item As New DataTable("where")
        Dim tborder_cadastro_item As New DataTable("order")
        Dim tbgroup_cadastro_item As New DataTable("group")
        tabelas_SELECT_criar(tbtab_cadastro_item, tbcampos_cadastro_item, tbjoin_cadastro_item, tbwhere_cadastro_item, tborder_cadastro_item, tbgroup_cadastro_item)

        ' Item query: quantity summed across stores for each combination of model, colour, size
        ' and the three prices. Sorting by model, colour and then size order keeps all rows of one
        ' model and colour next to each other, which the change detection in gerar_relatorio
        ' relies on.
        tabelas_SELECT_inserirtabela(tbtab_cadastro_item, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "sum(pedcompra_item.qtde) as qtde_total")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "genero.descricao as descricao_genero")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "tamanho.codigo as codigo_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "pedcompra_item.precocustobruto")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_item, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join modelo on modelo.codigo=pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join modelo_cor on modelo_cor.codigo=pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join produto on produto.codigo=pedcompra_item.cod_produto")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_item, "pedcompra_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirwhere(tbwhere_cadastro_item, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        If wn_loja_de <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere_cadastro_item, "pedcompra_item", "pedcompra_item.cod_loja", "Int", wn_loja_de, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirorder(tborder_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirorder(tborder_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirorder(tborder_cadastro_item, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "marca.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "genero.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "tamanho.codigo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "tamanho.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "pedcompra_item.precocustobruto")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_item, "pedcompra_item", "tamanho.ordem")

        Dim tbtab_cadastro_itemloja As New DataTable("tabelas")
        Dim tbcampos_cadastro_itemloja As New DataTable("campos")
        Dim tbjoin_cadastro_itemloja As New DataTable("join")
        Dim tbwhere_cadastro_itemloja As New DataTable("where")
        Dim tborder_cadastro_itemloja As New DataTable("order")
        Dim tbgroup_cadastro_itemloja As New DataTable("group")
        tabelas_SELECT_criar(tbtab_cadastro_itemloja, tbcampos_cadastro_itemloja, tbjoin_cadastro_itemloja, tbwhere_cadastro_itemloja, tborder_cadastro_itemloja, tbgroup_cadastro_itemloja)

        ' Per-store item query: the same as the item query but also grouped by store code, name
        ' and abbreviation, and sorted by cod_loja first. Each store's rows are therefore
        ' contiguous, and within a store each model and colour is contiguous.
        tabelas_SELECT_inserirtabela(tbtab_cadastro_itemloja, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "sum(pedcompra_item.qtde) as qtde_total")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "genero.descricao as descricao_genero")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "tamanho.codigo as codigo_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precocustobruto")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "loja.fantasia")
        tabelas_SELECT_inserircampos(tbcampos_cadastro_itemloja, "pedcompra_item", "loja.siglaloja")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join modelo on modelo.codigo=pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join modelo_cor on modelo_cor.codigo=pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join produto on produto.codigo=pedcompra_item.cod_produto")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbjoin_cadastro_itemloja, "pedcompra_item", "inner join loja on loja.codigo=pedcompra_item.cod_loja")
        tabelas_SELECT_inserirwhere(tbwhere_cadastro_itemloja, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        If wn_loja_de <> 0 Then
            tabelas_SELECT_inserirwhere(tbwhere_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_loja", "Int", wn_loja_de, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirorder(tborder_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserirorder(tborder_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirorder(tborder_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirorder(tborder_cadastro_itemloja, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "marca.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "genero.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "tamanho.codigo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "tamanho.descricao")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precocustobruto")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "tamanho.ordem")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "pedcompra_item.cod_loja")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "loja.fantasia")
        tabelas_SELECT_inserirgroup(tbgroup_cadastro_itemloja, "pedcompra_item", "loja.siglaloja")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbtamanho = select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro, tbcampos_cadastro, tbwhere_cadastro, tbjoin_cadastro, tborder_cadastro, tbgroup_cadastro)
                tbpedido_item = select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro_item, tbcampos_cadastro_item, tbwhere_cadastro_item, tbjoin_cadastro_item, tborder_cadastro_item, tbgroup_cadastro_item)
                ' The per-store table is queried only for the all-stores report. For a single
                ' store it keeps the rows cleared above, so the per-store section of the report
                ' stays empty.
                If wn_codigoloja = 0 Then
                    tbpedido_item_loja = select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro_itemloja, tbcampos_cadastro_itemloja, tbwhere_cadastro_itemloja, tbjoin_cadastro_itemloja, tborder_cadastro_itemloja, tbgroup_cadastro_itemloja)
                End If
            Else
                Dim cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                cliente = criar_obj_web(0)             'servidor
                tbtamanho = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro, tbcampos_cadastro, tbwhere_cadastro, tbjoin_cadastro, tborder_cadastro, tbgroup_cadastro)
                tbpedido_item = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro_item, tbcampos_cadastro_item, tbwhere_cadastro_item, tbjoin_cadastro_item, tborder_cadastro_item, tbgroup_cadastro_item)
                If wn_codigoloja = 0 Then
                    tbpedido_item_loja = cliente.select_tabelas_padrao_unica(wn_wregcliente, tbtab_cadastro_itemloja, tbcampos_cadastro_itemloja, tbwhere_cadastro_itemloja, tbjoin_cadastro_itemloja, tborder_cadastro_itemloja, tbgroup_cadastro_itemloja)
                End If
            End If

            ' Gives each size a pair of column names by its position in size order. Row index 0
            ' gets "n" and "q" followed by strzeron(1, 2), index 1 gets strzeron(2, 2), and so on.
            ' The report dataset must have a column with each generated name; a missing one makes
            ' the assignment in gerar_relatorio throw.
            wn_cont = 0
            While wn_cont <= tbtamanho.Rows.Count - 1
                Dim MyRow4 As DataRow
                MyRow4 = tbtamanho.Rows(wn_cont)
                MyRow4("nomecolunan") = "n" & strzeron(wn_cont + 1, 2)
                MyRow4("nomecolunaq") = "q" & strzeron(wn_cont + 1, 2)
                MyRow4 = Nothing
                wn_cont = wn_cont + 1
            End While

            ' Closed only after all three queries and the naming loop succeed; the Catch closes it
            ' on failure.
            fechar_aguardando()

            carregar_datasets = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_datasets = False
        End Try
        'FimTry

    End Function
    'FimFunction

    '==========================================================================
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Each mode loads data and then builds a report only if the load succeeded. Mode 3 walks
        ' tbLoja and opens a separate preview per store. In that mode carregar_datasets receives a
        ' non-zero code, so each preview has only the combined item grid.
        Try
            Select Case RadioGroup1.EditValue
                Case 1
                    ' todas as lojas
                    If carregar_datasets(0) = True Then
                        gerar_relatorio("Todas Lojas")
                    End If

                Case 2
                    ' uma unica loja
                    If carregar_datasets(LookUpEdit1.EditValue) = True Then
                        gerar_relatorio("Loja:   " + LookUpEdit1.Text)
                    End If

                Case 3
                    ' uma loja por pagina
                    For wn_cont As Integer = 0 To tbLoja.Rows.Count - 1
                        Dim MyRow As DataRow
                        MyRow = tbLoja.Rows(wn_cont)
                        If carregar_datasets(MyRow("codigo")) = True Then
                            gerar_relatorio("Loja: " & MyRow("fantasia"))
                        End If
                        MyRow = Nothing
                    Next

            End Select
        Catch ex As Exception
            ' Err.Description holds the same text as ex.Message here. Only an exact match with the
            ' message for column n21 missing from the item table gets the friendly text. Size
            ' header names are written before any quantity column, and the item table is filled
            ' before item_loja, so an order with too many sizes fails first on that column.
            If Err.Description = "A coluna 'n21' não pertence à tabela item." Then
                erro_comum("Pedidos com mais de 20 Tamanhos diferentes não pode ser impresso.")
            Else
                erro_comum(Err.Description)
            End If
        End Try
    End Sub
    'FimSub

    '==========================================================================
    Function gerar_relatorio(wc_tituloloja As String) As Boolean
        '==========================================================================

        Dim wrel As New rptPedidoCompra
        Dim wobjds As New dsImpPedidoCompra
        Dim wn_codigomodelo As Integer = 0
        Dim wn_codigomodelocor As Integer = 0
        Dim wn_codigoloja As Integer = 0
        Dim wn_cont As Integer
        Dim wn_cont2 As Integer
        Dim wn_contLinha As Integer = 1
        Dim wn_qtdtotal As Integer = 0
        Dim wc_lojaant As String = ""
        Dim wn_totalloja As Single = 0


        ' Desabilitar Cellulas Não Necessárias
        Select Case RadioGroup2.EditValue
            ' RadioGroup2 is the price mode. Mode 1 removes the markup cells, mode 2 removes the
            ' gross-cost cells, and mode 3 relabels two headers. The same mode decides below which
            ' price goes into the precobruto and precocusto columns.
            Case 1
                wrel.cellMK1.Dispose()
                wrel.cellMK2.Dispose()
                wrel.cellMK3.Dispose()
                wrel.cellMKAux.Borders = DevExpress.XtraPrinting.BorderSide.Right
            Case 2
                wrel.cellBruto1.Dispose()
                wrel.cellBruto2.Dispose()
                wrel.cellBruto3.Dispose()
                wrel.cellTituloCustoVenda.Text = "Preço Venda"
            Case 3
                wrel.cellBruto1.Text = "Preço Venda"
                wrel.XrTableCell46.Text = "Total Custo"
        End Select

        ' The header is a single row. It takes its values from the first row of tbpedcompra,
        ' tbparametros, tbfornecedor and tbFormapagto, with emission and delivery dates formatted
        ' "d" (short date in the current culture).
        With wobjds
            .Tables("cabec").Rows.Add()
            Dim MyRow1 As DataRow
            MyRow1 = tbpedcompra.Rows(0)
            .Tables("cabec").Rows(0).Item("nomerede") = tbparametros.Rows(0).Item("nomerede")
            .Tables("cabec").Rows(0).Item("numero") = "PEDIDO DE COMPRA Nº " & MyRow1("codigopedido")
            .Tables("cabec").Rows(0).Item("data") = Format(MyRow1("dtemissao"), "d")
            .Tables("cabec").Rows(0).Item("fornecedor") = tbfornecedor.Rows(0).Item("razao")
            .Tables("cabec").Rows(0).Item("dtentrega") = Format(MyRow1("dtentrega"), "d")
            .Tables("cabec").Rows(0).Item("formapagto") = tbFormapagto.Rows(0).Item("descricao")
            .Tables("cabec").Rows(0).Item("bonificacao") = exibe_bonificacao(MyRow1("desc1"), MyRow1("desc2"), MyRow1("desc3"), MyRow1("desc4"), MyRow1("desc5"))
            .Tables("cabec").Rows(0).Item("obs") = MyRow1("obs")
            MyRow1 = Nothing
        End With


        ' GRID ITENS DO PEDIDO

        For wn_cont = 0 To tbpedido_item.Rows.Count - 1
            Dim MyRow3 As DataRow
            MyRow3 = tbpedido_item.Rows(wn_cont)

            If (wn_codigomodelo <> MyRow3("cod_modelo")) Or (wn_codigomodelocor <> MyRow3("cod_modelocor")) Then
                wn_codigomodelo = MyRow3("cod_modelo")
                wn_codigomodelocor = MyRow3("cod_modelocor")
                wn_qtdtotal = 0

                For wn_cont2 = 0 To tbpedido_item.Rows.Count - 1
                    Dim MyRow2 As DataRow
                    MyRow2 = tbpedido_item.Rows(wn_cont2)
                    If (wn_codigomodelo = MyRow2("cod_modelo")) And (wn_codigomodelocor = MyRow2("cod_modelocor")) Then
                        wn_qtdtotal = wn_qtdtotal + MyRow2("qtde_total")
                    End If
                    MyRow2 = Nothing
                Next

                With wobjds.Tables("item")
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Item("modelo") = MyRow3("descricao_marca") & " " & _
                                                                        MyRow3("descricao_modelo") & " (" & _
                                                                        MyRow3("descricao_genero") & ")"
                    .Rows(.Rows.Count - 1).Item("cor") = MyRow3("cor_aux")
                    .Rows(.Rows.Count - 1).Item("qtd") = wn_qtdtotal
                    Select Case RadioGroup2.EditValue
                        Case 1  ' Apenas CUSTO
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precocustobruto")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precocusto")
                            ' precototal is qtd times the unit price shown in that mode when
                            ' RadioGroup3 is 1, otherwise 0. IIf evaluates both branches before
                            ' choosing.
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precocusto"), 0)
                        Case 2  ' Apenas VENDA
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precocustobruto")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precovenda")
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precovenda"), 0)
                        Case 3  ' AMBOS
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precovenda")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precocusto")
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precocusto"), 0)
                    End Select
                    ' Markup is sale price divided by cost, rounded to 2 places, for example 150 /
                    ' 60 = 2.5. It is left null when cost is 0, so there is no division by zero.
                    .Rows(.Rows.Count - 1).Item("mk") = If(CDec(MyRow3("precocusto")) = 0, DBNull.Value, Math.Round(MyRow3("precovenda") / MyRow3("precocusto"), 2))
                    wn_contLinha = 1
                End With
            End If ' modelo diferente

            ' Only on the first source row, every size label is written into the n columns of
            ' output row 0, so the size headings come from the first line of the item table.
            If wn_cont = 0 Then
                For wn_cont2 = 0 To tbtamanho.Rows.Count - 1
                    Dim MyRow4 As DataRow
                    MyRow4 = tbtamanho.Rows(wn_cont2)
                    wobjds.Tables("item").Rows(0).Item(nome_coluna("n", MyRow4("codigo_tamanho"))) = MyRow4("descrica_tamanho")
                    MyRow4 = Nothing
                Next
            End If

            ' The quantity of this row's size goes into the matching q column of the line
            ' currently being built, which is the last row added.
            wobjds.Tables("item").Rows(wobjds.Tables("item").Rows.Count - 1).Item(nome_coluna("q", MyRow3("codigo_tamanho"))) = MyRow3("qtde_total")
            wn_contLinha = wn_contLinha + 1

            MyRow3 = Nothing
        Next


        ' GRID ITENS DO PEDIDO - POR LOJA

        For wn_cont = 0 To tbpedido_item_loja.Rows.Count - 1
            Dim MyRow3 As DataRow
            MyRow3 = tbpedido_item_loja.Rows(wn_cont)

            If (wn_codigoloja <> MyRow3("cod_loja")) Or (wn_codigomodelo <> MyRow3("cod_modelo")) Or _
                        (wn_codigomodelocor <> MyRow3("cod_modelocor")) Then
                wn_codigoloja = MyRow3("cod_loja")
                wn_codigomodelo = MyRow3("cod_modelo")
                wn_codigomodelocor = MyRow3("cod_modelocor")
                wn_qtdtotal = 0

                For wn_cont2 = 0 To tbpedido_item_loja.Rows.Count - 1
                    Dim MyRow2 As DataRow
                    MyRow2 = tbpedido_item_loja.Rows(wn_cont2)
                    If (wn_codigoloja = MyRow2("cod_loja")) And (wn_codigomodelo = MyRow2("cod_modelo")) And _
                            (wn_codigomodelocor = MyRow2("cod_modelocor")) Then
                        wn_qtdtotal = wn_qtdtotal + MyRow2("qtde_total")
                    End If
                    MyRow2 = Nothing
                Next

                With wobjds.Tables("item_loja")
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Item("loja") = MyRow3("fantasia")
                    .Rows(.Rows.Count - 1).Item("cod_loja") = MyRow3("cod_loja")
                    .Rows(.Rows.Count - 1).Item("modelo") = MyRow3("descricao_marca") & " " & _
                                                                        MyRow3("descricao_modelo") & " (" & _
                                                                        MyRow3("descricao_genero") & ")"
                    .Rows(.Rows.Count - 1).Item("cor") = MyRow3("cor_aux")
                    .Rows(.Rows.Count - 1).Item("qtd") = wn_qtdtotal
                    Select Case RadioGroup2.EditValue
                        Case 1  ' Apenas CUSTO
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precocustobruto")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precocusto")
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precocusto"), 0)
                        Case 2  ' Apenas VENDA
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precocustobruto")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precovenda")
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precovenda"), 0)
                        Case 3  ' AMBOS
                            .Rows(.Rows.Count - 1).Item("precobruto") = MyRow3("precovenda")
                            .Rows(.Rows.Count - 1).Item("precocusto") = MyRow3("precocusto")
                            .Rows(.Rows.Count - 1).Item("precototal") = wn_qtdtotal * IIf(RadioGroup3.EditValue = 1, MyRow3("precocusto"), 0)
                    End Select
                    wn_contLinha = 1
                End With
            End If ' modelo diferente

            If wn_cont = 0 Then
                For wn_cont2 = 0 To tbtamanho.Rows.Count - 1
                    Dim MyRow4 As DataRow
                    MyRow4 = tbtamanho.Rows(wn_cont2)
                    ' Size labels again go only into row 0, here of item_loja.
                    wobjds.Tables("item_loja").Rows(0).Item(nome_coluna("n", MyRow4("codigo_tamanho"))) = MyRow4("descrica_tamanho")
                    MyRow4 = Nothing
                Next
            End If

            wobjds.Tables("item_loja").Rows(wobjds.Tables("item_loja").Rows.Count - 1).Item(nome_coluna("q", MyRow3("codigo_tamanho"))) = MyRow3("qtde_total")
            wn_contLinha = wn_contLinha + 1

            MyRow3 = Nothing
        Next


        wc_lojaant = ""
        wn_totalloja = 0
        ' For each line, precototal is summed over all lines with the same loja text and stored in
        ' totalloja. This must run before the loop below, which changes loja and would break the
        ' comparison. For example, three lines of one store worth 100, 50 and 25 each receive
        ' totalloja 175.
        For wn_cont = 0 To wobjds.Tables("item_loja").Rows.Count - 1
            Dim MyRow3 As DataRow
            MyRow3 = wobjds.Tables("item_loja").Rows(wn_cont)
            wn_totalloja = 0
            wc_lojaant = MyRow3("loja")
            For wn_cont2 = 0 To wobjds.Tables("item_loja").Rows.Count - 1
                If wc_lojaant = wobjds.Tables("item_loja").Rows(wn_cont2).Item("loja") Then
                    wn_totalloja = wn_totalloja + wobjds.Tables("item_loja").Rows(wn_cont2).Item("precototal")
                End If
            Next
            MyRow3("totalloja") = wn_totalloja
            MyRow3 = Nothing
        Next

        ' Adds "R$ " and the store total, formatted n2, on a new line under each store name. Each
        ' model text is padded with as many trailing spaces as the store code, so the same model
        ' in store 3 and store 4 ends with 3 and 4 spaces and the two texts differ.
        For wn_cont = 0 To wobjds.Tables("item_loja").Rows.Count - 1
            Dim MyRow3 As DataRow
            MyRow3 = wobjds.Tables("item_loja").Rows(wn_cont)
            MyRow3("loja") = MyRow3("loja") & vbCrLf & "R$ " & Format(MyRow3("totalloja"), "n2")
            MyRow3("modelo") = MyRow3("modelo") & espacos(MyRow3("cod_loja"))
            MyRow3 = Nothing
        Next

        ' ajustar tamanho da fonte conforme o valor total do pedido
        If tbpedcompra.Rows(0).Item("vltotal") < 10000 Then
            wrel.cellTotal.Font = New Font("Tahoma", 10, FontStyle.Bold)
        Else
            If tbpedcompra.Rows(0).Item("vltotal") >= 10000 And tbpedcompra.Rows(0).Item("vltotal") < 100000 Then
                wrel.cellTotal.Font = New Font("Tahoma", 9, FontStyle.Bold)
            Else
                wrel.cellTotal.Font = New Font("Tahoma", 8, FontStyle.Bold)
            End If
        End If
        ' Same banding for the quantity cell, with limits of 1000 and 10000.
        If tbpedcompra.Rows(0).Item("qtde") < 1000 Then
            wrel.cellQtd.Font = New Font("Tahoma", 10, FontStyle.Bold)
        Else
            If tbpedcompra.Rows(0).Item("qtde") >= 1000 And tbpedcompra.Rows(0).Item("qtde") < 10000 Then
                wrel.cellQtd.Font = New Font("Tahoma", 9, FontStyle.Bold)
            Else
                wrel.cellQtd.Font = New Font("Tahoma", 8, FontStyle.Bold)
            End If
        End If

        ' The title shows the store scope from the caller. The logo is taken from the form's
        ' picture box, which carregar_logo filled or left empty, and the preview opens after the
        ' data source is assigned.
        wrel.cellTotais.Text = wc_tituloloja
        wrel.XrPictureBox1.Image = pctLogo710x355.Image
        wrel.DataSource = wobjds
        wrel.ShowPreview()

        gerar_relatorio = True

    End Function
    'FimFunction




    '==========================================================================
    Function espacos(wn_len) As String
        '==========================================================================

        Dim wn_cont As Integer

        ' Builds a string of wn_len spaces by repeated concatenation; a length of 0 or less gives
        ' "". The parameter has no declared type, so the loop limit is converted when the loop
        ' starts.
        espacos = ""

        For wn_cont = 1 To wn_len
            espacos = espacos + " "
        Next


    End Function
    'FimFunction

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' The store picker is enabled only in mode 2, the single-store report, because that is the
        ' only mode that reads LookUpEdit1.
        If RadioGroup1.EditValue = 2 Then
            LookUpEdit1.Enabled = True
        Else
            LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Disposing the form closes it without printing.
        Dispose()
    End Sub

    ''' <summary>
    ''' Reads the byte array from the first tblogo row and decodes it into a Bitmap through a
    ''' MemoryStream. The stream is not closed because a Bitmap built from a stream needs it kept
    ''' open. Any failure, such as no row, a null value or unreadable image data, clears the picture
    ''' box instead. The function returns True in both cases.
    ''' </summary>
    Public Function carregar_logo() As Boolean
        Try
            Dim imagemConvert As Byte()
            imagemConvert = tblogo.Rows(0).Item("logo")
            Dim flujo As New System.IO.MemoryStream(imagemConvert)
            Dim imagen As New Bitmap(flujo)
            pctLogo710x355.Image = imagen
        Catch ex As Exception
            pctLogo710x355.Image = Nothing
            pctLogo710x355.Refresh()
        End Try
        Return True
    End Function


End Class
