' Records a marketplace order shipped from a fulfillment account as a local sale. It also loads
' the data needed to issue such a sale, and replaces the distance or value ranges of a freight
' rule. Each function builds its own connection from string_conexao(wn_registro). The two writing
' functions prepare every parameterized command first, then open one transaction so all their
' inserts and updates commit or roll back together. They report through a one-row
' dsRetornoWeb.retornoDataTable whose vf flag and mensagem text carry the outcome. The loader
' instead signals failure by returning a DataSet with no tables.
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports System.Net.Http

Partial Module WebServiceLocal

    ''' <summary>
    ''' Saves a sale for marketplace order wn_codpedidomp under a single transaction. It first
    ''' checks that the order still has status 2. It then finds or creates a venda_caixa for the
    ''' store and sale date, inserts the header, inserts each item with its fulfillment stock
    ''' movement, inserts each payment row, and finally stores the new sale code on the order.
    ''' dsVenda must hold tables venda_cabec, venda_item and venda_financeiro; only the first
    ''' venda_cabec row is read.
    ''' </summary>
    Function frmMP_VendaFulFillmentSalvar(wn_registro As Integer, wn_codpedidomp As Integer, wn_codcontafull As Integer, dsVenda As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The result row starts as a failure with an empty message, so any path that returns early
        ' still reports vf False.
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        ' Re-reads the order status inside the transaction, so a change made by another user since
        ' the form loaded blocks the save.
        cm1.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_codpedidomp
        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' scope_identity() returns the identity generated by this insert in this scope, so
        ' ExecuteScalar on this batch yields the new venda_cabec code used as the key for items
        ' and payments.
        cm2.CommandText = "insert into venda_cabec (cod_tipo,cod_loja,cod_usuario,cod_vendedor,cod_caixa,pedido,estacao,dtvenda,hrvenda,vldesconto,vlliquido,comissao,bccomissao,cpfcnpj) values " &
                                                "(@pcod_tipo,@pcod_loja,@pcod_usuario,@pcod_vendedor,@pcod_caixa,@ppedido,@pestacao,@pdtvenda,@phrvenda,@pvldesconto,@pvlliquido,@pcomissao,@pbccomissao,@pcpfcnpj); select cast(scope_identity() as int)"
        cm2.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm2.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm2.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm2.Parameters.Add("pcod_caixa", SqlDbType.Int)
        cm2.Parameters.Add("ppedido", SqlDbType.Int)
        cm2.Parameters.Add("pestacao", SqlDbType.VarChar)
        cm2.Parameters.Add("pdtvenda", SqlDbType.Date)
        cm2.Parameters.Add("phrvenda", SqlDbType.Time)
        cm2.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm2.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm2.Parameters.Add("pcomissao", SqlDbType.Decimal)
        cm2.Parameters.Add("pbccomissao", SqlDbType.Decimal)
        cm2.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        ' pcod_caixa is deliberately not set here; the register code is only known after cm6/cm7
        ' run inside the transaction.
        Dim row1 As DataRow = dsVenda.Tables("venda_cabec").Rows(0)
        cm2.Parameters("pcod_tipo").Value = row1("cod_tipo")
        cm2.Parameters("pcod_loja").Value = row1("cod_loja")
        cm2.Parameters("pcod_usuario").Value = row1("cod_usuario")
        cm2.Parameters("pcod_vendedor").Value = row1("cod_vendedor")
        cm2.Parameters("ppedido").Value = row1("pedido")
        cm2.Parameters("pestacao").Value = row1("estacao")
        cm2.Parameters("pdtvenda").Value = row1("dtvenda")
        cm2.Parameters("phrvenda").Value = row1("hrvenda")
        cm2.Parameters("pvldesconto").Value = row1("vldesconto")
        cm2.Parameters("pvlliquido").Value = row1("vlliquido")
        cm2.Parameters("pcomissao").Value = row1("comissao")
        cm2.Parameters("pbccomissao").Value = row1("bccomissao")
        cm2.Parameters("pcpfcnpj").Value = row1("cpfcnpj")
        row1 = Nothing
        '*********************************
        Dim cm3 As New SqlClient.SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "insert into venda_item (cod_venda,cod_produto,cod_operacao,qtde,precopadrao,desconto_v,precoliquido,precocusto) values " &
                                                "(@pcod_venda,@pcod_produto,@pcod_operacao,@pqtde,@pprecopadrao,@pdesconto_v,@pprecoliquido,@pprecocusto)"
        cm3.Parameters.Add("pcod_venda", SqlDbType.Int)
        cm3.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm3.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cm3.Parameters.Add("pqtde", SqlDbType.Int)
        cm3.Parameters.Add("pprecopadrao", SqlDbType.Decimal)
        cm3.Parameters.Add("pdesconto_v", SqlDbType.Decimal)
        cm3.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        cm3.Parameters.Add("pprecocusto", SqlDbType.Decimal)
        Dim cm4 As New SqlClient.SqlCommand
        'financeiro
        cm4.Connection = cn
        cm4.CommandText = "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,data,cod_loja,cod_chavevenda) values " &
                                                "(@pcod_origem,@pcod_pagto,@pvalor,@pparcelas,@pcod_tipo,@pdata,@pcod_loja,@pcod_chavevenda)"
        cm4.Parameters.Add("pcod_origem", SqlDbType.Int)
        cm4.Parameters.Add("pcod_pagto", SqlDbType.Int)
        cm4.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm4.Parameters.Add("pparcelas", SqlDbType.Int)
        cm4.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm4.Parameters.Add("pdata", SqlDbType.Date)
        cm4.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm4.Parameters.Add("pcod_chavevenda", SqlDbType.Int)
        Dim cm6 As New SqlClient.SqlCommand
        cm6.Connection = cn
        ' Picks the highest-coded register of the store whose opening date equals the sale date,
        ' so the sale joins the latest register for that day.
        cm6.CommandText = "select top 1 codigo from venda_caixa where cod_loja=@pcod_loja and dtabre=@pdtabre order by codigo desc"
        cm6.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm6.Parameters.Add("pdtabre", SqlDbType.Date)
        cm6.Parameters("pcod_loja").Value = dsVenda.Tables("venda_cabec").Rows(0)("cod_loja")
        cm6.Parameters("pdtabre").Value = dsVenda.Tables("venda_cabec").Rows(0)("dtvenda")
        Dim cm7 As New SqlClient.SqlCommand
        cm7.Connection = cn
        ' Fallback register used when no register exists for the sale date. It is created with
        ' status 1, station CX00, and opening and closing on the sale date, both at time "00:00".
        cm7.CommandText = "insert into venda_caixa (cod_loja,cod_usuario,cod_status,estacao,dtabre,hrabre,dtfecha,hrfecha) values " &
                                                "(@pcod_loja,@pcod_usuario,@pcod_status,@pestacao,@pdtabre,@phrabre,@pdtfecha,@phrfecha)"
        cm7.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm7.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm7.Parameters.Add("pcod_status", SqlDbType.Int)
        cm7.Parameters.Add("pestacao", SqlDbType.VarChar)
        cm7.Parameters.Add("pdtabre", SqlDbType.Date)
        cm7.Parameters.Add("phrabre", SqlDbType.VarChar)
        cm7.Parameters.Add("pdtfecha", SqlDbType.Date)
        cm7.Parameters.Add("phrfecha", SqlDbType.VarChar)
        cm7.Parameters("pcod_loja").Value = dsVenda.Tables("venda_cabec").Rows(0)("cod_loja")
        cm7.Parameters("pcod_usuario").Value = dsVenda.Tables("venda_cabec").Rows(0)("cod_usuario")
        cm7.Parameters("pcod_status").Value = 1
        cm7.Parameters("pestacao").Value = "CX00"
        cm7.Parameters("pdtabre").Value = dsVenda.Tables("venda_cabec").Rows(0)("dtvenda")
        cm7.Parameters("phrabre").Value = "00:00"
        cm7.Parameters("pdtfecha").Value = dsVenda.Tables("venda_cabec").Rows(0)("dtvenda")
        cm7.Parameters("phrfecha").Value = "00:00"
        'obter codigo estoquefull
        Dim cm8 As New SqlClient.SqlCommand
        cm8.Connection = cn
        cm8.CommandText = "select codigo from estoquefull where cod_contafull=@pcod_contafull and cod_produto=@pcod_produto"
        cm8.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm8.Parameters.Add("pcod_produto", SqlDbType.Int)
        'Inserir produto estoquefull
        Dim cm9 As New SqlClient.SqlCommand
        cm9.Connection = cn
        ' Used only when the fulfillment account has no stock row for the product, so the row
        ' starts at the negated sold quantity.
        cm9.CommandText = "insert into estoquefull (cod_contafull,cod_produto,cod_modelo,qtde) values (@pcod_contafull,@pcod_produto,@pcod_modelo,@pqtde)"
        cm9.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm9.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm9.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm9.Parameters.Add("pqtde", SqlDbType.Int)
        'Update produto estoquefull
        Dim cm10 As New SqlClient.SqlCommand
        cm10.Connection = cn
        ' Subtracts the sold quantity from an existing fulfillment stock row identified by its
        ' codigo.
        cm10.CommandText = "update estoquefull set qtde=qtde-@pqtde where codigo=@pcodigo"
        cm10.Parameters.Add("pqtde", SqlDbType.Int)
        cm10.Parameters.Add("pcodigo", SqlDbType.Int)
        'cc estoquefull
        Dim cm11 As New SqlClient.SqlCommand
        cm11.Connection = cn
        ' Movement ledger for the fulfillment account; each sold item gets one row here regardless
        ' of whether cm9 or cm10 ran.
        cm11.CommandText = "insert into estoqueccfull (dtmovimento,cod_contafull,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) " &
                            "values (@pdtmovimento,@pcod_contafull,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cm11.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cm11.Parameters.Add("pcod_contafull", SqlDbType.Int)
        cm11.Parameters.Add("pcod_produto", SqlDbType.Int)
        cm11.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm11.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cm11.Parameters.Add("pqtde", SqlDbType.Int)
        cm11.Parameters.Add("pcod_relacao", SqlDbType.Int)
        Dim cm12 As New SqlClient.SqlCommand 'update no mp_pedido com cod_venda
        cm12.Connection = cn
        ' Links the marketplace order to the sale created here, written last so it only points to
        ' a sale whose items and payments were inserted.
        cm12.CommandText = "update mp_pedido set cod_venda=@pcod_venda where codigo=@pcodigo"
        cm12.Parameters.Add("pcod_venda", SqlDbType.Int)
        cm12.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim i As Integer
        '*********************************
        Dim wn_codvenda As Integer = 0
        Dim ts As SqlClient.SqlTransaction
        ' Opening the connection and starting the transaction sit in their own Try, so a
        ' connection failure returns at once with codigo and codigo2 zeroed and nothing written.
        Try
            Rotinas.abrir_cnSQL(cn)
            ' Every command must be enlisted: SqlClient throws if a command runs on a connection
            ' with a pending local transaction without having its Transaction set.
            ts = cn.BeginTransaction
            cm1.Transaction = ts
            cm2.Transaction = ts
            cm3.Transaction = ts
            cm4.Transaction = ts
            cm6.Transaction = ts
            cm7.Transaction = ts
            cm8.Transaction = ts
            cm9.Transaction = ts
            cm10.Transaction = ts
            cm11.Transaction = ts
            cm12.Transaction = ts
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            tb.Rows(0)("codigo") = 0
            tb.Rows(0)("codigo2") = 0
            Return tb
        End Try
        Dim vf As Boolean = True
        Try
            Dim vb2 As SqlClient.SqlDataReader
            Dim wn_codstatus As Integer
            ' If the order row does not exist, Read returns False and wn_codstatus stays 0, which
            ' fails the status check below just like a changed status.
            vb2 = cm1.ExecuteReader
            If vb2.Read Then
                wn_codstatus = vb2.GetInt32(0)
            End If
            vb2.Close()
            ' Only status 2 allows the save. Otherwise vf becomes False, nothing is written, and
            ' the empty transaction is still committed further down.
            If wn_codstatus <> 2 Then
                tb.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário.Operação não pode ser realizada."
                tb.Rows(0)("vf") = False
                vf = False
            End If
            If vf Then
                Dim vb3 As SqlClient.SqlDataReader
                Dim wn_codcaixa As Integer = 0
                vb3 = cm6.ExecuteReader
                If vb3.Read Then
                    wn_codcaixa = vb3.GetInt32(0)
                End If
                vb3.Close()
                ' When no register exists, one is inserted and cm6 is re-run with the same
                ' parameters to fetch its code; the new row now satisfies the date and store
                ' filter.
                If wn_codcaixa = 0 Then
                    cm7.ExecuteNonQuery()
                    wn_codcaixa = cm6.ExecuteScalar
                End If
                'capa de venda
                cm2.Parameters("pcod_caixa").Value = wn_codcaixa
                ' Returns this row's codigo.
                wn_codvenda = cm2.ExecuteScalar
                '****************************
                ' Each item writes a sale line and moves warehouse stock for wn_codcontafull. No
                ' store stock is touched here.
                For i = 0 To dsVenda.Tables("venda_item").Rows.Count - 1
                    Dim row2 As DataRow = dsVenda.Tables("venda_item").Rows(i)
                    cm3.Parameters("pcod_venda").Value = wn_codvenda
                    cm3.Parameters("pcod_produto").Value = row2("cod_produto")
                    cm3.Parameters("pcod_operacao").Value = row2("cod_operacao")
                    cm3.Parameters("pqtde").Value = row2("qtde")
                    cm3.Parameters("pprecopadrao").Value = row2("precopadrao")
                    cm3.Parameters("pdesconto_v").Value = row2("desconto_v")
                    cm3.Parameters("pprecoliquido").Value = row2("precoliquido")
                    cm3.Parameters("pprecocusto").Value = row2("precocusto")
                    cm3.ExecuteNonQuery()
                    Dim wn_codestoque As Integer = 0
                    cm8.Parameters("pcod_contafull").Value = wn_codcontafull
                    cm8.Parameters("pcod_produto").Value = row2("cod_produto")
                    Dim vb4 As SqlClient.SqlDataReader
                    ' The reader is closed before cm9 or cm10 run, because a SqlConnection without
                    ' multiple active result sets allows only one open reader at a time.
                    vb4 = cm8.ExecuteReader
                    If vb4.Read Then
                        wn_codestoque = vb4.GetInt32(0)
                    End If
                    vb4.Close()
                    ' Example: a sold qtde of 3 with no stock row inserts a row with qtde -3; with
                    ' an existing row holding 5, the update leaves 2.
                    If wn_codestoque = 0 Then
                        cm9.Parameters("pcod_contafull").Value = wn_codcontafull
                        cm9.Parameters("pcod_produto").Value = row2("cod_produto")
                        cm9.Parameters("pcod_modelo").Value = row2("cod_modelo")
                        cm9.Parameters("pqtde").Value = row2("qtde") * -1
                        cm9.ExecuteNonQuery()
                    Else
                        cm10.Parameters("pqtde").Value = row2("qtde")
                        cm10.Parameters("pcodigo").Value = wn_codestoque
                        cm10.ExecuteNonQuery()
                    End If
                    'venda fulfillment
                    cm11.Parameters("pdtmovimento").Value = Today
                    cm11.Parameters("pcod_contafull").Value = wn_codcontafull
                    cm11.Parameters("pcod_produto").Value = row2("cod_produto")
                    cm11.Parameters("pcod_modelo").Value = row2("cod_modelo")
                    ' Type 1 with a negative quantity marks an outgoing sale movement; cod_relacao
                    ' points back to the marketplace order rather than to the new sale.
                    cm11.Parameters("pcod_tipo").Value = 1
                    cm11.Parameters("pqtde").Value = row2("qtde") * -1
                    cm11.Parameters("pcod_relacao").Value = wn_codpedidomp
                    cm11.ExecuteNonQuery()
                    row2 = Nothing
                Next
                '*********************************
                For i = 0 To dsVenda.Tables("venda_financeiro").Rows.Count - 1
                    Dim row3 As DataRow = dsVenda.Tables("venda_financeiro").Rows(i)
                    ' The new sale code goes into both cod_origem and cod_chavevenda; the other
                    ' values come unchanged from each venda_financeiro row.
                    cm4.Parameters("pcod_origem").Value = wn_codvenda
                    cm4.Parameters("pcod_pagto").Value = row3("cod_pagto")
                    cm4.Parameters("pvalor").Value = row3("valor")
                    cm4.Parameters("pparcelas").Value = row3("parcelas")
                    cm4.Parameters("pcod_tipo").Value = row3("cod_tipo")
                    cm4.Parameters("pdata").Value = row3("data")
                    cm4.Parameters("pcod_loja").Value = row3("cod_loja")
                    cm4.Parameters("pcod_chavevenda").Value = wn_codvenda
                    cm4.ExecuteNonQuery()
                    row3 = Nothing
                Next
                '*********************************
                'registro mp_pedido
                cm12.Parameters("pcod_venda").Value = wn_codvenda
                cm12.Parameters("pcodigo").Value = wn_codpedidomp
                cm12.ExecuteNonQuery()
                tb.Rows(0)("mensagem") = ""
                tb.Rows(0)("vf") = True
            End If
            ' Commit runs for both outcomes of the status check; on failure the transaction is
            ' empty, so the order and stock stay unchanged.
            ts.Commit()
            Rotinas.fechar_cn(cn)
        Catch ex As Exception
            Try
                ' Rollback undoes everything done so far, including a register created by cm7. If
                ' rollback itself throws, the inner Catch still closes the connection and returns
                ' a generic connection message.
                ts.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("codigo2") = 0
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                tb.Rows(0)("codigo") = 0
                tb.Rows(0)("codigo2") = 0
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Loads what is needed to issue a fulfillment sale for order wn_codpedido: the order, its
    ''' items with cost price, all marketplace parameters, the order's channel, and the commission
    ''' of the channel's seller. A failure at any step returns a DataSet with its tables removed.
    ''' </summary>
    Function frmMP_CarregarEmissaoFulfillment(wn_registro As Integer, wn_codpedido As Integer) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        ' The tables are created up front by name so the adapters below fill them by name.
        Rotinas.criar_tabela("mp_pedido", ds)
        Rotinas.criar_tabela("mp_pedidoitem", ds)
        Rotinas.criar_tabela("mp_parametros", ds)
        Rotinas.criar_tabela("mp_canal", ds)
        Rotinas.criar_tabela("vendedor", ds)
        Dim da As SqlClient.SqlDataAdapter
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "select * from mp_pedido where codigo=@pcodigo"
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)
        cm1.Parameters("pcodigo").Value = wn_codpedido
        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        ' Inner joins drop any item whose product or modelo_cor row is missing. precocusto comes
        ' from the product's modelo_cor, and ordering by item codigo keeps items in insertion
        ' order.
        cm2.CommandText = "select mp_pedidoitem.qtd,mp_pedidoitem.preco,mp_pedidoitem.cod_produto,mp_pedidoitem.cod_modelo,modelo_cor.precocusto from mp_pedidoitem " &
                            "inner join produto on mp_pedidoitem.cod_produto=produto.codigo " &
                            "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                            "where mp_pedidoitem.cod_pedido=@pcod_pedido order by mp_pedidoitem.codigo"
        cm2.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm2.Parameters("pcod_pedido").Value = wn_codpedido
        'parametrização 
        Dim cm5 As New SqlClient.SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "Select * from mp_parametros"
        'canal
        Dim cm6 As New SqlClient.SqlCommand
        cm6.Connection = cn
        cm6.CommandText = "select * from mp_canal where codigo=@pcodigo"
        cm6.Parameters.Add("pcodigo", SqlDbType.Int)
        'vendedor
        Dim cm7 As New SqlClient.SqlCommand
        cm7.Connection = cn
        cm7.CommandText = "select comissao from vendedor where codigo=@pcodigo"
        cm7.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The fill order is required: the channel query needs cod_canal from the loaded order, and
        ' the seller query needs cod_vendedor from the loaded channel. No explicit open is needed
        ' because SqlDataAdapter.Fill opens and closes a closed connection itself.
        Try
            da = New SqlClient.SqlDataAdapter(cm5)
            da.Fill(ds.Tables("mp_parametros"))
            da = New SqlClient.SqlDataAdapter(cm1)
            da.Fill(ds.Tables("mp_pedido"))
            da = New SqlClient.SqlDataAdapter(cm2)
            da.Fill(ds.Tables("mp_pedidoitem"))
            ' If the order does not exist, Rows(0) throws here and control jumps to the Catch; the
            ' same happens below when the channel is missing.
            cm6.Parameters("pcodigo").Value = ds.Tables("mp_pedido").Rows(0)("cod_canal")
            da = New SqlClient.SqlDataAdapter(cm6)
            da.Fill(ds.Tables("mp_canal"))
            cm7.Parameters("pcodigo").Value = ds.Tables("mp_canal").Rows(0)("cod_vendedor")
            da = New SqlClient.SqlDataAdapter(cm7)
            da.Fill(ds.Tables("vendedor"))
        Catch ex As Exception
            ' Clearing the tables is the only failure signal, so callers must check for missing
            ' tables rather than empty ones.
            ds.Tables.Clear()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Replaces all ranges of freight rule wn_codregra with the rows of tbFaixas, so the stored
    ''' ranges always mirror the table passed in. Returns a one-row result with vf and mensagem.
    ''' </summary>
    Function frmMP_LancarRegraFrete(wn_registro As Integer, wn_codregra As Integer, tbFaixas As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New dsRetornoWeb.retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False
        Dim i As Integer
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cn
        ' Deletes every existing range of the rule first, so rows removed on the client disappear
        ' without per-row tracking.
        cm1.CommandText = "delete from mp_regrafrete where cod_regra=@pcod_regra"
        cm1.Parameters.Add("pcod_regra", SqlDbType.Int)
        cm1.Parameters("pcod_regra").Value = wn_codregra
        Dim cm2 As New SqlClient.SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "insert into mp_regrafrete (cod_regra,faixainicio,faixafinal,valorfrete,taxaitem) values (@pcod_regra,@pfaixainicio,@pfaixafinal,@pvalorfrete,@ptaxaitem)"
        cm2.Parameters.Add("pcod_regra", SqlDbType.Int)
        cm2.Parameters.Add("pfaixainicio", SqlDbType.Decimal)
        cm2.Parameters.Add("pfaixafinal", SqlDbType.Decimal)
        cm2.Parameters.Add("pvalorfrete", SqlDbType.Decimal)
        cm2.Parameters.Add("ptaxaitem", SqlDbType.Decimal)
        'Transaction
        Dim ts As SqlClient.SqlTransaction
        Try
            Rotinas.abrir_cnSQL(cn)
            ts = cn.BeginTransaction
            cm1.Transaction = ts
            cm2.Transaction = ts
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            ' Delete and inserts share one transaction. For example, a rule holding four ranges
            ' saved with three rows ends with exactly those three, and an empty tbFaixas commits a
            ' rule with no ranges.
            cm1.ExecuteNonQuery()
            For i = 0 To tbFaixas.Rows.Count - 1
                Dim row2 As DataRow = tbFaixas.Rows(i)
                cm2.Parameters("pcod_regra").Value = wn_codregra
                cm2.Parameters("pfaixainicio").Value = row2("faixainicio")
                cm2.Parameters("pfaixafinal").Value = row2("faixafinal")
                cm2.Parameters("pvalorfrete").Value = row2("valorfrete")
                cm2.Parameters("ptaxaitem").Value = row2("taxaitem")
                cm2.ExecuteNonQuery()
                row2 = Nothing
            Next
            ts.Commit()
            Rotinas.fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' Rolling back restores the ranges that existed before the delete, so a failed
                ' insert never leaves the rule half-replaced.
                ts.Rollback()
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
            End Try
        End Try
        Return tb
    End Function


End Module
