' Writes corrected marketplace order items and loads order, note and store data for one order,
' both against the database chosen by wn_registro through string_conexao.
' frmMP_CorrigirProdutoPedido takes an edited item table, updates the order totals and then
' updates or inserts each item inside one transaction, reporting the outcome in a single-row
' result table. frmMP_CarregarDevolucao fills a DataSet table by table, and later queries take
' their keys from rows read earlier. The parameters row gives both CFOP codes, and the order's
' cod_notavenda gives the sale note whose cod_emissor picks the emitting store. Any failure while
' loading leaves the caller an empty DataSet.
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json

Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns the single row of the retorno table. vf is True only after a successful commit, and
    ''' mensagem is empty on success or an error text otherwise. codigo stays 0 in every path.
    ''' tbItem must hold at least one row, because its first row is read before any error handling.
    ''' </summary>
    Public Function frmMP_CorrigirProdutoPedido(wn_registro As Integer, wn_vlsubtotal As Single, wn_vltotal As Single, wn_codpedido As Integer, tbItem As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result row is created up front with neutral failure values, so each exit path only
        ' overwrites the fields it needs.
        Dim ds As New dsRetornoWeb.retornoDataTable
        ds.Rows.Add()
        ds.Rows(0)("mensagem") = ""
        ds.Rows(0)("vf") = False
        ds.Rows(0)("codigo") = 0

        Dim cmd_ped As New SqlCommand
        cmd_ped.Connection = cn
        cmd_ped.CommandText = "update mp_pedido set vlsubtotal=@pvlsubtotal,vltotal=@pvltotal where codigo=@pcodigo"
        cmd_ped.Parameters.Add("pvlsubtotal", SqlDbType.Decimal)
        cmd_ped.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cmd_ped.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_ped.Parameters("pvlsubtotal").Value = wn_vlsubtotal
        cmd_ped.Parameters("pvltotal").Value = wn_vltotal
        cmd_ped.Parameters("pcodigo").Value = wn_codpedido

        Dim cmd_item As New SqlCommand
        cmd_item.Connection = cn
        ' Updates an existing item row by its own codigo. cod_pedido is not in the SET list, so
        ' the item stays on the order it already belongs to.
        cmd_item.CommandText = "update mp_pedidoitem set cod_produto=@pcod_produto," &
            "cod_modelo=@pcod_modelo,sku=@psku,descricao=@pdescricao,qtd=@pqtd,preco=@ppreco," &
            "cornet=@pcornet,tamanhonet=@ptamanhonet where codigo=@pcodigo"
        cmd_item.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_item.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_item.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_item.Parameters.Add("psku", SqlDbType.VarChar)
        cmd_item.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_item.Parameters.Add("pqtd", SqlDbType.Int)
        cmd_item.Parameters.Add("ppreco", SqlDbType.Decimal)
        cmd_item.Parameters.Add("pcornet", SqlDbType.VarChar)
        cmd_item.Parameters.Add("ptamanhonet", SqlDbType.VarChar)

        Dim cmd_itemNovo As New SqlCommand
        cmd_itemNovo.Connection = cn
        ' Inserts a new item under wn_codpedido. codigo is not in the column list, so the database
        ' supplies it.
        cmd_itemNovo.CommandText = "insert into mp_pedidoitem (cod_pedido,cod_produto," &
            "cod_modelo,sku,descricao,qtd,preco," &
            "cornet,tamanhonet) " &
            "values (" &
            "@pcod_pedido,@pcod_produto," &
            "@pcod_modelo,@psku,@pdescricao,@pqtd,@ppreco," &
            "@pcornet,@ptamanhonet" &
            ")"
        cmd_itemNovo.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmd_itemNovo.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmd_itemNovo.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmd_itemNovo.Parameters.Add("psku", SqlDbType.VarChar)
        cmd_itemNovo.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmd_itemNovo.Parameters.Add("pqtd", SqlDbType.Int)
        cmd_itemNovo.Parameters.Add("ppreco", SqlDbType.Decimal)
        cmd_itemNovo.Parameters.Add("pcornet", SqlDbType.VarChar)
        cmd_itemNovo.Parameters.Add("ptamanhonet", SqlDbType.VarChar)

        Dim vr_transacao As SqlTransaction
        Dim vr_item As Integer
        Dim vr_incluir As Boolean
        vr_incluir = False

        ' Insert or update is decided once, from the first row, and applied to every row. If
        ' tbItem rows have codigo 0 and 15, both are inserted. If they have 15 and 0, both go to
        ' the update, and the second one matches codigo 0.
        If tbItem.Rows(0)("codigo") = 0 Then vr_incluir = True

        Try
            ' abrir_cnSQL opens the connection before BeginTransaction, which needs an open
            ' connection. All three commands must be enlisted in the transaction, or SqlClient
            ' refuses to execute them while it is pending.
            abrir_cnSQL(cn)
            vr_transacao = cn.BeginTransaction
            cmd_ped.Transaction = vr_transacao
            cmd_item.Transaction = vr_transacao
            cmd_itemNovo.Transaction = vr_transacao
        Catch ex As Exception
            ' A failure here returns before any write, with a fixed connection message.
            fechar_cn(cn)
            ds.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0)("vf") = False
            ds.Rows(0)("codigo") = 0
            Return ds
        End Try

        Try
            ' A subtotal of 0 skips the order update entirely, so wn_vltotal is not written
            ' either. For example, passing 0 and 50 leaves both stored totals unchanged.
            If wn_vlsubtotal <> 0 Then
                cmd_ped.ExecuteNonQuery()
            End If

            ' The same command objects are reused for every row; only their parameter values
            ' change between executions.
            For vr_item = 0 To tbItem.Rows.Count - 1
                With tbItem.Rows(vr_item)
                    If vr_incluir Then
                        cmd_itemNovo.Parameters("pcod_pedido").Value = wn_codpedido
                        cmd_itemNovo.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmd_itemNovo.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmd_itemNovo.Parameters("psku").Value = .Item("sku")
                        cmd_itemNovo.Parameters("pdescricao").Value = .Item("descricao")
                        cmd_itemNovo.Parameters("pqtd").Value = .Item("qtd")
                        cmd_itemNovo.Parameters("ppreco").Value = .Item("preco")
                        cmd_itemNovo.Parameters("pcornet").Value = .Item("cornet")
                        cmd_itemNovo.Parameters("ptamanhonet").Value = .Item("tamanhonet")
                        cmd_itemNovo.ExecuteNonQuery()
                    Else
                        cmd_item.Parameters("pcodigo").Value = .Item("codigo")
                        cmd_item.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cmd_item.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                        cmd_item.Parameters("psku").Value = .Item("sku")
                        cmd_item.Parameters("pdescricao").Value = .Item("descricao")
                        cmd_item.Parameters("pqtd").Value = .Item("qtd")
                        cmd_item.Parameters("ppreco").Value = .Item("preco")
                        cmd_item.Parameters("pcornet").Value = .Item("cornet")
                        cmd_item.Parameters("ptamanhonet").Value = .Item("tamanhonet")
                        cmd_item.ExecuteNonQuery()
                    End If
                End With
            Next vr_item

            ' The commit happens only after every item has succeeded. One failing row jumps to the
            ' catch, and the rollback undoes the totals update and all earlier rows too.
            vr_transacao.Commit()
            fechar_cn(cn)
            ds.Rows(0)("mensagem") = ""
            ds.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' mensagem_erro_comum builds the message from the exception text. If the rollback
                ' itself throws, the nested catch replaces that message with a fixed communication
                ' message.
                vr_transacao.Rollback()
                fechar_cn(cn)
                ds.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ds.Rows(0)("vf") = False
                ds.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(cn)
                ds.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0)("vf") = False
                ds.Rows(0)("codigo") = 0
            End Try
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' Returns a DataSet whose tables are created by criar_tabela and then filled by name, in
    ''' order. On any exception during the fills every table is removed, so callers get an empty
    ''' DataSet rather than a partly filled one.
    ''' </summary>
    Public Function frmMP_CarregarDevolucao(wn_registro As Integer, wn_codpedido As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("mp_pedido", ds)
        criar_tabela("mp_pedidoitem", ds)
        criar_tabela("mp_parametros", ds)
        criar_tabela("loja", ds)
        criar_tabela("nfe_emissor", ds)
        criar_tabela("nfe_cfopdentroE", ds)
        criar_tabela("nfe_cfopforaE", ds)
        criar_tabela("nfe_cabec", ds)
        criar_tabela("nfe_itens", ds)
        criar_tabela("nfe_estados", ds)
        criar_tabela("nfe_ref", ds)
        criar_tabela("nfe_venda", ds)
        Dim da As SqlDataAdapter

        Dim cmd_ped As New SqlCommand
        cmd_ped.Connection = cn
        cmd_ped.CommandText = "select * from mp_pedido where codigo=@pcodigo"
        cmd_ped.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_ped.Parameters("pcodigo").Value = wn_codpedido

        Dim cmd_item As New SqlCommand
        cmd_item.Connection = cn
        ' Each item comes with its model NCM, cost price and unit description. descricaopai falls
        ' back to the item's own descricao when no mp_modelo row matches. The inner joins drop
        ' items whose model, product, modelo_cor or unit row is missing. ok starts as false for
        ' every row, while qtddevolver is read as stored.
        cmd_item.CommandText = "select mp_pedidoitem.codigo,mp_pedidoitem.sku,mp_pedidoitem.descricao," &
            "mp_pedidoitem.cornet,mp_pedidoitem.tamanhonet,mp_pedidoitem.qtd,mp_pedidoitem.preco," &
            "mp_pedidoitem.cod_produto,mp_pedidoitem.cod_modelo,modelo.ncm,modelo_cor.precocusto,unidade.descricao as descricao_unidade," &
            "case when mp_modelo.produtomp is null then mp_pedidoitem.descricao else mp_modelo.produtomp end as descricaopai," &
            "cast(0 as bit) as ok,qtddevolver from mp_pedidoitem inner join modelo on mp_pedidoitem.cod_modelo=modelo.codigo " &
            "left join mp_modelo on mp_pedidoitem.cod_modelo=mp_modelo.cod_modelo " &
            "inner join produto on mp_pedidoitem.cod_produto=produto.codigo " &
            "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
            "inner join unidade on modelo.cod_unidade=unidade.codigo " &
            "where mp_pedidoitem.cod_pedido=@pcod_pedido order by mp_pedidoitem.codigo"
        cmd_item.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmd_item.Parameters("pcod_pedido").Value = wn_codpedido

        Dim cmd_parametros As New SqlCommand
        cmd_parametros.Connection = cn
        ' There is no filter here; the code reads only the first row of this result, to get the
        ' two CFOP codes.
        cmd_parametros.CommandText = "Select cod_lojavirtual,cfopdentroE,cfopforaE,cod_formapagto,tipoitemnfe from mp_parametros"

        Dim cmd_loja As New SqlCommand
        cmd_loja.Connection = cn
        ' Only active stores are loaded, ordered by fantasia.
        cmd_loja.CommandText = "select codigo,fantasia,siglaloja from loja where ativo=1 order by fantasia"

        Dim cmd_lojaEmissor As New SqlCommand
        cmd_lojaEmissor.Connection = cn
        cmd_lojaEmissor.CommandText = "Select codigo,fantasia,serie,ultimanota,cod_regime,estado,razaonfe from loja where codigo=@pcodigo"
        cmd_lojaEmissor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd_cfop As New SqlCommand
        cmd_cfop.Connection = cn
        cmd_cfop.CommandText = "Select * from nfe_cfop where codigo=@pcodigo"
        cmd_cfop.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmd_notaDescarte As New SqlCommand
        cmd_notaDescarte.Connection = cn
        ' These queries filter on a key of 0. Fill still creates the result's columns in the
        ' target table even when no row matches.
        cmd_notaDescarte.CommandText = "Select * from nfe_cabec where codigo=0"

        Dim cmd_notaItemDescarte As New SqlCommand
        cmd_notaItemDescarte.Connection = cn
        cmd_notaItemDescarte.CommandText = "Select * from nfe_itens where cod_cabec=0"

        Dim cmd_estados As New SqlCommand
        cmd_estados.Connection = cn
        cmd_estados.CommandText = "Select * from nfe_estados"

        Dim cmd_notaRefDescarte As New SqlCommand
        cmd_notaRefDescarte.Connection = cn
        cmd_notaRefDescarte.CommandText = "Select * from nfe_ref where cod_cabec=0"

        Dim cmd_notaVenda As New SqlCommand
        cmd_notaVenda.Connection = cn
        ' Looked up with the order's cod_notavenda, or with 0 when that column is null.
        cmd_notaVenda.CommandText = "Select codigo,cod_emissor,chaveacesso,nota,serie from nfe_cabec where codigo=@pcodigo"
        cmd_notaVenda.Parameters.Add("pcodigo", SqlDbType.Int)

        Try
            'TABELA PEDIDO
            da = New SqlDataAdapter(cmd_ped)
            ' SqlDataAdapter.Fill opens the closed connection and closes it again after each call,
            ' so no explicit open is needed before these fills.
            da.Fill(ds.Tables("mp_pedido"))

            'TABELA ITEM
            da = New SqlDataAdapter(cmd_item)
            da.Fill(ds.Tables("mp_pedidoitem"))

            'TABELA PARAMETROS
            da = New SqlDataAdapter(cmd_parametros)
            da.Fill(ds.Tables("mp_parametros"))

            'CFOP DENTRO DO ESTADO
            cmd_cfop.Parameters("pcodigo").Value = ds.Tables("mp_parametros").Rows(0)("cfopdentroE")
            da = New SqlDataAdapter(cmd_cfop)
            da.Fill(ds.Tables("nfe_cfopdentroE"))

            'CFOP FORA DO ESTADO
            cmd_cfop.Parameters("pcodigo").Value = ds.Tables("mp_parametros").Rows(0)("cfopforaE")
            da = New SqlDataAdapter(cmd_cfop)
            da.Fill(ds.Tables("nfe_cfopforaE"))

            'TABELA LOJA
            da = New SqlDataAdapter(cmd_loja)
            da.Fill(ds.Tables("loja"))

            'NOTA DESCARTE
            da = New SqlDataAdapter(cmd_notaDescarte)
            da.Fill(ds.Tables("nfe_cabec"))

            'NOTA ITEM DESCARTE
            da = New SqlDataAdapter(cmd_notaItemDescarte)
            da.Fill(ds.Tables("nfe_itens"))

            'ESTADOS
            da = New SqlDataAdapter(cmd_estados)
            da.Fill(ds.Tables("nfe_estados"))

            'NOTA VENDA
            If IsDBNull(ds.Tables("mp_pedido").Rows(0)("cod_notavenda")) Then
                cmd_notaVenda.Parameters("pcodigo").Value = 0
            Else
                cmd_notaVenda.Parameters("pcodigo").Value = ds.Tables("mp_pedido").Rows(0)("cod_notavenda")
            End If
            da = New SqlDataAdapter(cmd_notaVenda)
            da.Fill(ds.Tables("nfe_venda"))

            'EMISSOR VENDA
            If ds.Tables("nfe_venda").Rows.Count <> 0 Then
                cmd_lojaEmissor.Parameters("pcodigo").Value = ds.Tables("nfe_venda").Rows(0)("cod_emissor")
                da = New SqlDataAdapter(cmd_lojaEmissor)
                da.Fill(ds.Tables("nfe_emissor"))
            Else
                cmd_lojaEmissor.Parameters("pcodigo").Value = 0
                da = New SqlDataAdapter(cmd_lojaEmissor)
                da.Fill(ds.Tables("nfe_emissor"))
            End If

            'NOTA REF DESCARTE
            da = New SqlDataAdapter(cmd_notaRefDescarte)
            da.Fill(ds.Tables("nfe_ref"))
        Catch ex As Exception
            ' Because the tables are cleared instead of the exception being rethrown, the caller
            ' must check for missing tables to detect a failure.
            ds.Tables.Clear()
        End Try

        ' fechar_cn runs on both the success path and the failure path.
        fechar_cn(cn)
        Return ds
    End Function

End Module
