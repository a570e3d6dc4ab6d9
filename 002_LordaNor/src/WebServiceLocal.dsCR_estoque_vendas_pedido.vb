' Builds a per-store summary table of stock, sales and purchase-order figures for products
' matching a set of product filters. Each of the five lookup tables becomes an OR group of
' parameters. Those groups, plus an optional model code and price range, are joined with AND into
' one WHERE clause that all six SQL commands share, and each command then adds its own date-range
' condition. The stock query runs first and defines the result's columns. Each of the other five
' runs only when its tbDatas row exists and has filtrar set, and its per-store totals are merged
' into the result by cod_loja.
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns one row per cod_loja. tbDatas rows 0 to 4 supply inicio, final and filtrar for
    ''' sales, to-receive, late, purchases and received, in that order. A wn_codmodelo of 0 means no
    ''' model filter. A wn_vlmaximo of 0 turns off the price range entirely, so a minimum on its own
    ''' is ignored. Each filter table needs a codigo column, and an empty filter table adds no
    ''' condition for its dimension.
    ''' </summary>
    Public Function dsCR_estoque_vendas_pedido(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, tbGrupo As DataTable, tbGenero As DataTable, tbCategoria As DataTable, tbSubCategoria As DataTable, tbMarca As DataTable, tbDatas As DataTable, ByVal wn_vlminimo As Single, ByVal wn_vlmaximo As Single) As DataTable
        ' The connection is never opened here. SqlDataAdapter.Fill opens a closed connection and
        ' closes it again, so each query runs in its own open/close cycle.
        Dim conn As New SqlConnection With {
            .ConnectionString = string_conexao(wn_registro)
        }
        ' tbRetorno takes its schema from the stock query and is the table returned. The five
        ' tables below each hold one auxiliary query's per-store rows until they are merged into
        ' it.
        Dim tbRetorno As New DataTable("retorno")
        Dim tbVendas As New DataTable("vendas")
        Dim tbReceber As New DataTable("receber")
        Dim tbAtrasado As New DataTable("atrasado")
        Dim tbCompras As New DataTable("compras")
        Dim tbRecebido As New DataTable("recebido")
        Dim ss_grupo As String = ""
        Dim ss_genero As String = ""
        Dim ss_categoria As String = ""
        Dim ss_subcategoria As String = ""
        Dim ss_marca As String = ""
        Dim ss_codigo As String = ""
        Dim ss_pvfixo As String = ""
        Dim ss_Where As String = ""
        Dim ss_estoque As String = ""
        Dim ss_vendas As String = ""
        Dim ss_receber As String = ""
        Dim ss_atrasado As String = ""
        Dim ss_compras As String = ""
        Dim ss_recebido As String = ""
        ' zi walks the rows of a filter or auxiliary table, zi_2 walks tbRetorno during the store
        ' lookup, and zi_achado holds the matched tbRetorno index, or -1 when there is no match.
        Dim zi As Integer
        Dim zi_2 As Integer
        Dim zi_achado As Integer
        Dim bp_contem As Boolean
        ' Maps parameter names to trimmed code text for the five filter tables. Every command
        ' receives all of these, because every WHERE clause is built from the same ss_estoque
        ' text.
        Dim ls_filtros As New Dictionary(Of String, Object)

        ' Only a nonzero maximum switches the price range on. For example, min 10 with max 0
        ' applies no price filter, while min 0 with max 50 keeps prices from 0 to 50 inclusive.
        bp_contem = False
        If Not wn_vlmaximo = 0.0 Then
            bp_contem = True
        End If

        ' Zero means all models. The matching @pcodigo parameter is added to each command further
        ' down under the same condition.
        If Not wn_codmodelo = 0 Then
            ss_codigo = "modelo.codigo=@pcodigo"
        End If

        ' Each row becomes one equality, joined to the others by OR, and the row index in the
        ' parameter name keeps names unique. Example: rows with codigo 5 and 7 give
        ' modelo.cod_grupo=@pgrupo0 or modelo.cod_grupo=@pgrupo1, with pgrupo0="5" and pgrupo1="7"
        ' stored in ls_filtros.
        For zi = 0 To tbGrupo.Rows.Count - 1
            If Not ss_grupo = "" Then
                ss_grupo = ss_grupo & " or "
            End If
            ss_grupo = ss_grupo & "modelo.cod_grupo=@pgrupo" & zi
            ' Values are stored as trimmed text, so AddWithValue later sends them as string
            ' parameters rather than numbers.
            ls_filtros.Add("pgrupo" & zi, Trim(tbGrupo.Rows(zi)("codigo").ToString))
        Next
        ' The parentheses keep the OR group intact when it is joined to other conditions with AND.
        ' Without them, AND would bind tighter than OR and change the meaning.
        If Not ss_grupo = "" Then
            ss_grupo = "(" & ss_grupo & ")"
        End If

        ' Same OR-group construction as for grupo, using the pgenero prefix. Categoria,
        ' subcategoria and marca below follow the identical pattern with their own prefixes.
        For zi = 0 To tbGenero.Rows.Count - 1
            If Not ss_genero = "" Then
                ss_genero = ss_genero & " or "
            End If
            ss_genero = ss_genero & "modelo.cod_genero=@pgenero" & zi
            ls_filtros.Add("pgenero" & zi, Trim(tbGenero.Rows(zi)("codigo").ToString))
        Next
        If Not ss_genero = "" Then
            ss_genero = "(" & ss_genero & ")"
        End If

        For zi = 0 To tbCategoria.Rows.Count - 1
            If Not ss_categoria = "" Then
                ss_categoria = ss_categoria & " or "
            End If
            ss_categoria = ss_categoria & "modelo.cod_categoria=@pcategoria" & zi
            ls_filtros.Add("pcategoria" & zi, Trim(tbCategoria.Rows(zi)("codigo").ToString))
        Next
        If Not ss_categoria = "" Then
            ss_categoria = "(" & ss_categoria & ")"
        End If

        For zi = 0 To tbSubCategoria.Rows.Count - 1
            If Not ss_subcategoria = "" Then
                ss_subcategoria = ss_subcategoria & " or "
            End If
            ss_subcategoria = ss_subcategoria & "modelo.cod_subcategoria=@psubcategoria" & zi
            ls_filtros.Add("psubcategoria" & zi, Trim(tbSubCategoria.Rows(zi)("codigo").ToString))
        Next
        If Not ss_subcategoria = "" Then
            ss_subcategoria = "(" & ss_subcategoria & ")"
        End If

        For zi = 0 To tbMarca.Rows.Count - 1
            If Not ss_marca = "" Then
                ss_marca = ss_marca & " or "
            End If
            ss_marca = ss_marca & "modelo.cod_marca=@pmarca" & zi
            ls_filtros.Add("pmarca" & zi, Trim(tbMarca.Rows(zi)("codigo").ToString))
        Next
        If Not ss_marca = "" Then
            ss_marca = "(" & ss_marca & ")"
        End If

        ' Both bounds are inclusive and test the colour-level sale price in modelo_cor. Every
        ' query joins that table, so the same price test selects stock, sales and order rows,
        ' independent of the prices stored on those rows.
        If bp_contem Then
            ss_pvfixo = " modelo_cor.precovenda>=@pvlminimo and modelo_cor.precovenda<=@pvlmaximo "
        End If

        'Cria filtro estoque
        If Not ss_codigo = "" Then
            ' Conditions are joined with AND in a fixed order: model, grupo, genero, categoria,
            ' subcategoria, marca, price. Example: model 12 with one marca row gives where
            ' modelo.codigo=@pcodigo and (modelo.cod_marca=@pmarca0). When nothing is set,
            ' ss_estoque stays empty and the stock query has no WHERE.
            If ss_estoque = "" Then
                ss_estoque = ss_codigo
            Else
                ss_estoque = ss_estoque & " and " & ss_codigo
            End If
        End If
        If Not ss_grupo = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_grupo
            Else
                ss_estoque = ss_estoque & " and " & ss_grupo
            End If
        End If
        If Not ss_genero = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_genero
            Else
                ss_estoque = ss_estoque & " and " & ss_genero
            End If
        End If
        If Not ss_categoria = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_categoria
            Else
                ss_estoque = ss_estoque & " and " & ss_categoria
            End If
        End If
        If Not ss_subcategoria = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_subcategoria
            Else
                ss_estoque = ss_estoque & " and " & ss_subcategoria
            End If
        End If
        If Not ss_marca = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_marca
            Else
                ss_estoque = ss_estoque & " and " & ss_marca
            End If
        End If
        If Not ss_pvfixo = "" Then
            If ss_estoque = "" Then
                ss_estoque = ss_pvfixo
            Else
                ss_estoque = ss_estoque & " and " & ss_pvfixo
            End If
        End If
        ' ss_estoque now carries its own where keyword. That is why each auxiliary filter below
        ' appends with and when ss_estoque is non-empty, and writes its own where otherwise.
        If Not ss_estoque = "" Then
            ss_estoque = "where " & ss_estoque
        End If

        ' Sums stock per store as quantity, quantity times sale price, and quantity times cost.
        ' The cast(0 ...) columns create the full result schema up front, so the merge loops can
        ' write sales and order figures into the same rows. markup_estoque is never computed in
        ' this function and stays 0.
        Dim cmd_estoque As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(estoque.qtde) as qtd_estoque,sum(estoque.qtde * modelo_cor.precovenda) as venda_estoque,sum(estoque.qtde * modelo_cor.precocusto) as custo_estoque,estoque.cod_loja,cast(0 as decimal) as markup_estoque,cast(0 as int) as qtd_vendas,cast(0 as decimal) as valor_vendas,cast(0 as int) as qtd_receber,cast(0 as decimal) as vendas_receber,cast(0 as decimal) as custo_receber,cast(0 as int) as qtd_atrasado,cast(0 as decimal) as vendas_atrasado,cast(0 as decimal) as custo_atrasado,cast(0 as int) as qtd_compras,cast(0 as decimal) as vendas_compras,cast(0 as decimal) as custo_compras,cast(0 as int) as qtd_recebido,cast(0 as decimal) as vendas_recebido,cast(0 as decimal) as custo_recebido from estoque inner join produto on estoque.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_estoque & " group by estoque.cod_loja"
        }
        ' These parameters are added under the same conditions that put @pcodigo and the price
        ' placeholders into ss_estoque, which keeps the command text and the parameter list in
        ' step. Each command below repeats this pattern because they all embed that text.
        If Not wn_codmodelo = 0 Then
            cmd_estoque.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_estoque.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_estoque.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_estoque.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_estoque.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_estoque.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        'Cria filtro vendas
        If ss_estoque = "" Then
            ' Sales are selected by the sale header date, with both bounds inclusive, on top of
            ' whatever product filters ss_estoque already holds.
            ss_vendas = "where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal"
        Else
            ss_vendas = ss_estoque & " and venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal"
        End If
        Dim cmd_vendas As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(venda_item.qtde) as qtd_vendas,sum(venda_item.qtde * venda_item.precoliquido) as valor_vendas,venda_cabec.cod_loja from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_vendas & " group by venda_cabec.cod_loja"
        }
        cmd_vendas.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_vendas.Parameters.Add("pfinal", SqlDbType.Date)
        ' tbDatas row 0 belongs to sales. Without that row the parameters fall back to today, but
        ' the sales query only runs when the row exists, so the fallback just keeps the command
        ' complete.
        If tbDatas.Rows.Count >= 1 Then
            cmd_vendas.Parameters("pinicio").Value = tbDatas.Rows(0)("inicio")
            cmd_vendas.Parameters("pfinal").Value = tbDatas.Rows(0)("final")
        Else
            cmd_vendas.Parameters("pinicio").Value = Today
            cmd_vendas.Parameters("pfinal").Value = Today
        End If
        If Not wn_codmodelo = 0 Then
            cmd_vendas.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_vendas.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_vendas.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_vendas.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_vendas.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_vendas.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        'Cria filtro Receber
        If ss_estoque = "" Then
            ' Sums outstanding order balances (saldo) over orders whose status code is not 3 and
            ' whose delivery date falls within the row 1 range. The late query below uses this
            ' same condition and differs only in taking its dates from row 2.
            ss_receber = "where pedcompra.cod_status<>3 and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal"
        Else
            ss_receber = ss_estoque & " and pedcompra.cod_status<>3 and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal"
        End If
        Dim cmd_receber As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(pedcompra_item.saldo) as qtd_receber,sum(pedcompra_item.saldo * pedcompra_item.precovenda) as vendas_receber,sum(pedcompra_item.saldo * pedcompra_item.precocusto) as custo_receber,pedcompra_item.cod_loja from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo inner join produto on pedcompra_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_receber & " group by pedcompra_item.cod_loja"
        }
        cmd_receber.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_receber.Parameters.Add("pfinal", SqlDbType.Date)
        If tbDatas.Rows.Count >= 2 Then
            cmd_receber.Parameters("pinicio").Value = tbDatas.Rows(1)("inicio")
            cmd_receber.Parameters("pfinal").Value = tbDatas.Rows(1)("final")
        Else
            cmd_receber.Parameters("pinicio").Value = Today
            cmd_receber.Parameters("pfinal").Value = Today
        End If
        If Not wn_codmodelo = 0 Then
            cmd_receber.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_receber.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_receber.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_receber.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_receber.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_receber.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        'Cria filtro Atrasado
        If ss_estoque = "" Then
            ' Same condition as the to-receive query. The two results differ only in the date
            ' range taken from tbDatas row 2, so the range the caller sends decides which orders
            ' are counted here.
            ss_atrasado = "where pedcompra.cod_status<>3 and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal"
        Else
            ss_atrasado = ss_estoque & " and pedcompra.cod_status<>3 and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal"
        End If
        Dim cmd_atrasado As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(pedcompra_item.saldo) as qtd_atrasado,sum(pedcompra_item.saldo * pedcompra_item.precovenda) as vendas_atrasado,sum(pedcompra_item.saldo * pedcompra_item.precocusto) as custo_atrasado,pedcompra_item.cod_loja from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo inner join produto on pedcompra_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_atrasado & " group by pedcompra_item.cod_loja"
        }
        cmd_atrasado.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_atrasado.Parameters.Add("pfinal", SqlDbType.Date)
        If tbDatas.Rows.Count >= 3 Then
            cmd_atrasado.Parameters("pinicio").Value = tbDatas.Rows(2)("inicio")
            cmd_atrasado.Parameters("pfinal").Value = tbDatas.Rows(2)("final")
        Else
            cmd_atrasado.Parameters("pinicio").Value = Today
            cmd_atrasado.Parameters("pfinal").Value = Today
        End If
        If Not wn_codmodelo = 0 Then
            cmd_atrasado.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_atrasado.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_atrasado.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_atrasado.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_atrasado.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_atrasado.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        'Cria filtro Compras
        If ss_estoque = "" Then
            ' Purchases use the full ordered quantity (qtde) rather than the balance, filter on
            ' order issue date, and take their range from tbDatas row 3.
            ss_compras = "where pedcompra.dtemissao>=@pinicio and pedcompra.dtemissao<=@pfinal"
        Else
            ss_compras = ss_estoque & " and pedcompra.dtemissao>=@pinicio and pedcompra.dtemissao<=@pfinal"
        End If
        Dim cmd_compras As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(pedcompra_item.qtde) as qtd_compras,sum(pedcompra_item.qtde * pedcompra_item.precovenda) as vendas_compras,sum(pedcompra_item.qtde * pedcompra_item.precocusto) as custo_compras,pedcompra_item.cod_loja from pedcompra_item inner join pedcompra on pedcompra_item.cod_pedcompra=pedcompra.codigo inner join produto on pedcompra_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_compras & " group by pedcompra_item.cod_loja"
        }
        cmd_compras.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_compras.Parameters.Add("pfinal", SqlDbType.Date)
        If tbDatas.Rows.Count >= 4 Then
            cmd_compras.Parameters("pinicio").Value = tbDatas.Rows(3)("inicio")
            cmd_compras.Parameters("pfinal").Value = tbDatas.Rows(3)("final")
        Else
            cmd_compras.Parameters("pinicio").Value = Today
            cmd_compras.Parameters("pfinal").Value = Today
        End If
        If Not wn_codmodelo = 0 Then
            cmd_compras.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_compras.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_compras.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_compras.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_compras.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_compras.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        'Cria filtro Recebido
        If ss_estoque = "" Then
            ' Received goods come from receipt items joined to receipt headers. Quantities and
            ' prices come from the item and the date from the header, and tbDatas row 4 supplies
            ' the range.
            ss_recebido = "where pedcompra_recebecabec.data>=@pinicio and pedcompra_recebecabec.data<=@pfinal"
        Else
            ss_recebido = ss_estoque & " and pedcompra_recebecabec.data>=@pinicio and pedcompra_recebecabec.data<=@pfinal"
        End If
        Dim cmd_recebido As New SqlCommand With {
            .Connection = conn,
            .CommandText = "select sum(pedcompra_recebeitens.recebido) as qtd_recebido,sum(pedcompra_recebeitens.recebido * pedcompra_recebeitens.precovenda) as vendas_recebido,sum(pedcompra_recebeitens.recebido * pedcompra_recebeitens.precocusto) as custo_recebido,pedcompra_recebecabec.cod_loja from pedcompra_recebeitens inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " & ss_recebido & " group by pedcompra_recebecabec.cod_loja"
        }
        cmd_recebido.Parameters.Add("pinicio", SqlDbType.Date)
        cmd_recebido.Parameters.Add("pfinal", SqlDbType.Date)
        If tbDatas.Rows.Count >= 5 Then
            cmd_recebido.Parameters("pinicio").Value = tbDatas.Rows(4)("inicio")
            cmd_recebido.Parameters("pfinal").Value = tbDatas.Rows(4)("final")
        Else
            cmd_recebido.Parameters("pinicio").Value = Today
            cmd_recebido.Parameters("pfinal").Value = Today
        End If
        If Not wn_codmodelo = 0 Then
            cmd_recebido.Parameters.Add("pcodigo", SqlDbType.Int)
            cmd_recebido.Parameters("pcodigo").Value = wn_codmodelo
        End If
        If bp_contem Then
            cmd_recebido.Parameters.Add("pvlminimo", SqlDbType.Decimal)
            cmd_recebido.Parameters.Add("pvlmaximo", SqlDbType.Decimal)
            cmd_recebido.Parameters("pvlminimo").Value = wn_vlminimo
            cmd_recebido.Parameters("pvlmaximo").Value = wn_vlmaximo
        End If

        ' The filter-table parameters go to every command, including the stock one, because each
        ' CommandText embeds the same OR groups. Each command owns its own parameter collection,
        ' so each can be executed independently.
        For Each cmd_filtro As SqlCommand In {cmd_estoque, cmd_vendas, cmd_receber, cmd_atrasado, cmd_compras, cmd_recebido}
            For Each filtro As KeyValuePair(Of String, Object) In ls_filtros
                cmd_filtro.Parameters.AddWithValue(filtro.Key, filtro.Value)
            Next
        Next

        ' The stock query runs unconditionally and fixes tbRetorno's columns. The five merges that
        ' follow do not depend on each other, but each relies on those columns already existing.
        Try
            Dim da As New SqlDataAdapter(cmd_estoque)
            da.Fill(tbRetorno)

            If tbDatas.Rows.Count >= 1 Then
                ' filtrar must be true for the query to run at all. A row with filtrar false
                ' leaves the sales columns at the zero they got from the stock query.
                If tbDatas.Rows(0)("filtrar") = True Then
                    da = New SqlDataAdapter(cmd_vendas)
                    da.Fill(tbVendas)
                    ' Merge by store: each sales row is looked up in tbRetorno by cod_loja, using
                    ' a linear search that stops at the first match.
                    For zi = 0 To tbVendas.Rows.Count - 1
                        zi_achado = -1
                        For zi_2 = 0 To tbRetorno.Rows.Count - 1
                            If tbVendas.Rows(zi)("cod_loja") = tbRetorno.Rows(zi_2)("cod_loja") Then
                                zi_achado = zi_2
                                Exit For
                            End If
                        Next
                        ' A store with sales but no stock in the filtered set gets a new row.
                        ' Every figure is set to zero except cod_loja and the two sales columns,
                        ' so no column is left null and later merges find the row by cod_loja and
                        ' fill their own columns.
                        If zi_achado = -1 Then
                            tbRetorno.Rows.Add()
                            With tbRetorno.Rows(tbRetorno.Rows.Count - 1)
                                .Item("qtd_estoque") = 0
                                .Item("venda_estoque") = 0
                                .Item("custo_estoque") = 0
                                .Item("cod_loja") = tbVendas.Rows(zi)("cod_loja")
                                .Item("markup_estoque") = 0
                                .Item("qtd_vendas") = tbVendas.Rows(zi)("qtd_vendas")
                                .Item("valor_vendas") = tbVendas.Rows(zi)("valor_vendas")
                                .Item("qtd_receber") = 0
                                .Item("vendas_receber") = 0
                                .Item("custo_receber") = 0
                                .Item("qtd_atrasado") = 0
                                .Item("vendas_atrasado") = 0
                                .Item("custo_atrasado") = 0
                                .Item("qtd_compras") = 0
                                .Item("vendas_compras") = 0
                                .Item("custo_compras") = 0
                                .Item("qtd_recebido") = 0
                                .Item("vendas_recebido") = 0
                                .Item("custo_recebido") = 0
                            End With
                        Else
                            ' For a store that is already present, only the sales columns are
                            ' overwritten. The sales query groups by store, so each store appears
                            ' once and assigning loses nothing compared with adding.
                            tbRetorno.Rows(zi_achado)("qtd_vendas") = tbVendas.Rows(zi)("qtd_vendas")
                            tbRetorno.Rows(zi_achado)("valor_vendas") = tbVendas.Rows(zi)("valor_vendas")
                        End If
                    Next
                End If
            End If

            ' Same lookup-or-append merge for the to-receive totals, using tbDatas row 1. Stores
            ' appended here are also visible to the late, purchases and received merges that
            ' follow.
            If tbDatas.Rows.Count >= 2 Then
                If tbDatas.Rows(1)("filtrar") = True Then
                    da = New SqlDataAdapter(cmd_receber)
                    da.Fill(tbReceber)
                    For zi = 0 To tbReceber.Rows.Count - 1
                        zi_achado = -1
                        For zi_2 = 0 To tbRetorno.Rows.Count - 1
                            If tbReceber.Rows(zi)("cod_loja") = tbRetorno.Rows(zi_2)("cod_loja") Then
                                zi_achado = zi_2
                                Exit For
                            End If
                        Next
                        If zi_achado = -1 Then
                            tbRetorno.Rows.Add()
                            With tbRetorno.Rows(tbRetorno.Rows.Count - 1)
                                .Item("qtd_estoque") = 0
                                .Item("venda_estoque") = 0
                                .Item("custo_estoque") = 0
                                .Item("cod_loja") = tbReceber.Rows(zi)("cod_loja")
                                .Item("markup_estoque") = 0
                                .Item("qtd_vendas") = 0
                                .Item("valor_vendas") = 0
                                .Item("qtd_receber") = tbReceber.Rows(zi)("qtd_receber")
                                .Item("vendas_receber") = tbReceber.Rows(zi)("vendas_receber")
                                .Item("custo_receber") = tbReceber.Rows(zi)("custo_receber")
                                .Item("qtd_atrasado") = 0
                                .Item("vendas_atrasado") = 0
                                .Item("custo_atrasado") = 0
                                .Item("qtd_compras") = 0
                                .Item("vendas_compras") = 0
                                .Item("custo_compras") = 0
                                .Item("qtd_recebido") = 0
                                .Item("vendas_recebido") = 0
                                .Item("custo_recebido") = 0
                            End With
                        Else
                            tbRetorno.Rows(zi_achado)("qtd_receber") = tbReceber.Rows(zi)("qtd_receber")
                            tbRetorno.Rows(zi_achado)("vendas_receber") = tbReceber.Rows(zi)("vendas_receber")
                            tbRetorno.Rows(zi_achado)("custo_receber") = tbReceber.Rows(zi)("custo_receber")
                        End If
                    Next
                End If
            End If

            ' Late totals are merged the same way, gated by tbDatas row 2 and its filtrar flag.
            If tbDatas.Rows.Count >= 3 Then
                If tbDatas.Rows(2)("filtrar") = True Then
                    da = New SqlDataAdapter(cmd_atrasado)
                    da.Fill(tbAtrasado)
                    For zi = 0 To tbAtrasado.Rows.Count - 1
                        zi_achado = -1
                        For zi_2 = 0 To tbRetorno.Rows.Count - 1
                            If tbAtrasado.Rows(zi)("cod_loja") = tbRetorno.Rows(zi_2)("cod_loja") Then
                                zi_achado = zi_2
                                Exit For
                            End If
                        Next
                        If zi_achado = -1 Then
                            tbRetorno.Rows.Add()
                            With tbRetorno.Rows(tbRetorno.Rows.Count - 1)
                                .Item("qtd_estoque") = 0
                                .Item("venda_estoque") = 0
                                .Item("custo_estoque") = 0
                                .Item("cod_loja") = tbAtrasado.Rows(zi)("cod_loja")
                                .Item("markup_estoque") = 0
                                .Item("qtd_vendas") = 0
                                .Item("valor_vendas") = 0
                                .Item("qtd_receber") = 0
                                .Item("vendas_receber") = 0
                                .Item("custo_receber") = 0
                                .Item("qtd_atrasado") = tbAtrasado.Rows(zi)("qtd_atrasado")
                                .Item("vendas_atrasado") = tbAtrasado.Rows(zi)("vendas_atrasado")
                                .Item("custo_atrasado") = tbAtrasado.Rows(zi)("custo_atrasado")
                                .Item("qtd_compras") = 0
                                .Item("vendas_compras") = 0
                                .Item("custo_compras") = 0
                                .Item("qtd_recebido") = 0
                                .Item("vendas_recebido") = 0
                                .Item("custo_recebido") = 0
                            End With
                        Else
                            tbRetorno.Rows(zi_achado)("qtd_atrasado") = tbAtrasado.Rows(zi)("qtd_atrasado")
                            tbRetorno.Rows(zi_achado)("vendas_atrasado") = tbAtrasado.Rows(zi)("vendas_atrasado")
                            tbRetorno.Rows(zi_achado)("custo_atrasado") = tbAtrasado.Rows(zi)("custo_atrasado")
                        End If
                    Next
                End If
            End If

            ' Purchase totals are merged the same way, gated by tbDatas row 3.
            If tbDatas.Rows.Count >= 4 Then
                If tbDatas.Rows(3)("filtrar") = True Then
                    da = New SqlDataAdapter(cmd_compras)
                    da.Fill(tbCompras)
                    For zi = 0 To tbCompras.Rows.Count - 1
                        zi_achado = -1
                        For zi_2 = 0 To tbRetorno.Rows.Count - 1
                            If tbCompras.Rows(zi)("cod_loja") = tbRetorno.Rows(zi_2)("cod_loja") Then
                                zi_achado = zi_2
                                Exit For
                            End If
                        Next
                        If zi_achado = -1 Then
                            tbRetorno.Rows.Add()
                            With tbRetorno.Rows(tbRetorno.Rows.Count - 1)
                                .Item("qtd_estoque") = 0
                                .Item("venda_estoque") = 0
                                .Item("custo_estoque") = 0
                                .Item("cod_loja") = tbCompras.Rows(zi)("cod_loja")
                                .Item("markup_estoque") = 0
                                .Item("qtd_vendas") = 0
                                .Item("valor_vendas") = 0
                                .Item("qtd_receber") = 0
                                .Item("vendas_receber") = 0
                                .Item("custo_receber") = 0
                                .Item("qtd_atrasado") = 0
                                .Item("vendas_atrasado") = 0
                                .Item("custo_atrasado") = 0
                                .Item("qtd_compras") = tbCompras.Rows(zi)("qtd_compras")
                                .Item("vendas_compras") = tbCompras.Rows(zi)("vendas_compras")
                                .Item("custo_compras") = tbCompras.Rows(zi)("custo_compras")
                                .Item("qtd_recebido") = 0
                                .Item("vendas_recebido") = 0
                                .Item("custo_recebido") = 0
                            End With
                        Else
                            tbRetorno.Rows(zi_achado)("qtd_compras") = tbCompras.Rows(zi)("qtd_compras")
                            tbRetorno.Rows(zi_achado)("vendas_compras") = tbCompras.Rows(zi)("vendas_compras")
                            tbRetorno.Rows(zi_achado)("custo_compras") = tbCompras.Rows(zi)("custo_compras")
                        End If
                    Next
                End If
            End If

            ' Received totals are merged the same way, gated by tbDatas row 4. After this step,
            ' tbRetorno holds the stock-query stores first, followed by each store first seen in a
            ' later query, in the order it was met.
            If tbDatas.Rows.Count >= 5 Then
                If tbDatas.Rows(4)("filtrar") = True Then
                    da = New SqlDataAdapter(cmd_recebido)
                    da.Fill(tbRecebido)
                    For zi = 0 To tbRecebido.Rows.Count - 1
                        zi_achado = -1
                        For zi_2 = 0 To tbRetorno.Rows.Count - 1
                            If tbRecebido.Rows(zi)("cod_loja") = tbRetorno.Rows(zi_2)("cod_loja") Then
                                zi_achado = zi_2
                                Exit For
                            End If
                        Next
                        If zi_achado = -1 Then
                            tbRetorno.Rows.Add()
                            With tbRetorno.Rows(tbRetorno.Rows.Count - 1)
                                .Item("qtd_estoque") = 0
                                .Item("venda_estoque") = 0
                                .Item("custo_estoque") = 0
                                .Item("cod_loja") = tbRecebido.Rows(zi)("cod_loja")
                                .Item("markup_estoque") = 0
                                .Item("qtd_vendas") = 0
                                .Item("valor_vendas") = 0
                                .Item("qtd_receber") = 0
                                .Item("vendas_receber") = 0
                                .Item("custo_receber") = 0
                                .Item("qtd_atrasado") = 0
                                .Item("vendas_atrasado") = 0
                                .Item("custo_atrasado") = 0
                                .Item("qtd_compras") = 0
                                .Item("vendas_compras") = 0
                                .Item("custo_compras") = 0
                                .Item("qtd_recebido") = tbRecebido.Rows(zi)("qtd_recebido")
                                .Item("vendas_recebido") = tbRecebido.Rows(zi)("vendas_recebido")
                                .Item("custo_recebido") = tbRecebido.Rows(zi)("custo_recebido")
                            End With
                        Else
                            tbRetorno.Rows(zi_achado)("qtd_recebido") = tbRecebido.Rows(zi)("qtd_recebido")
                            tbRetorno.Rows(zi_achado)("vendas_recebido") = tbRecebido.Rows(zi)("vendas_recebido")
                            tbRetorno.Rows(zi_achado)("custo_recebido") = tbRecebido.Rows(zi)("custo_recebido")
                        End If
                    Next
                End If
            End If

            ' Marks every row, including the appended ones, as unchanged, so the caller receives a
            ' table with no pending row states.
            tbRetorno.AcceptChanges()
        Catch ex As Exception
            ' On any failure, from connecting through the merges, the columns are removed and the
            ' table is still returned. A result with no columns therefore signals failure, whereas
            ' a successful run with no matches keeps its columns and has zero rows.
            tbRetorno.Columns.Clear()
        End Try

        Return tbRetorno
    End Function

End Module
