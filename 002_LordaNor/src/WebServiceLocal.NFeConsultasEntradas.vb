' Provides read-only lookups over the store database for electronic invoice (NFe), SAT and
' purchase-receipt screens, each returning a DataTable or DataSet. Every function builds its own
' SqlConnection from string_conexao(wn_registro), binds typed parameters to one or more
' SqlCommands, and fills the result. Most let SqlDataAdapter.Fill open and close the connection;
' nfeMarcasItens opens and closes it itself because it reads with a SqlDataReader. Any exception
' is swallowed, and the result is returned emptied: a DataTable loses its columns, a DataSet loses
' its tables. Callers should treat that empty shape as the failure signal.
Imports System.Data.SqlClient
Imports System.Text
Imports LordaNor.Constantes
Imports System.Security.Cryptography
Imports DevExpress.Data.Mask.ConstraintsWithInfinitySymbolEditMaskTypeHelper
Imports DevExpress.DXperience.Demos
Imports DevExpress.Web
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.CommonDialogs
Imports LordaNor.NFEcon_excessaolojadestino
Imports System.Text.RegularExpressions
Imports System.Reflection
Imports DevExpress.XtraSpreadsheet.Internal
Imports DevExpress.DataProcessing

Partial Module WebServiceLocal

    ''' <summary>
    ''' Lists repositoriosat codes emitted in the period whose cod_venda has no matching tiposn=0
    ''' sale in a sales window that starts 30 days before wd_inicio. When wn_loja is 0, every store
    ''' is included.
    ''' </summary>
    Public Function nfeConsulta_satemitido_semvenda(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As DataTable

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataTable("retorno")
        ' ============================================================

        Dim wc_filtro As String
        ' Only the store branch refers to @pcod_loja, so that parameter is added only under the
        ' same wn_loja <> 0 test further down. The two tests must stay in step.
        If wn_loja <> 0 Then
            wc_filtro = "where dtemissao>=@pinicio and dtemissao<=@pfinal and cod_loja=@pcod_loja and cod_venda not in (select codigo from venda_cabec where tiposn=0 and dtvenda>=@piniciovenda and dtvenda<=@pfinal and cod_loja=@pcod_loja)"
        Else
            wc_filtro = "where dtemissao>=@pinicio and dtemissao<=@pfinal and cod_venda not in (select codigo from venda_cabec where tiposn=0 and dtvenda>=@piniciovenda and dtvenda<=@pfinal)"
        End If

        Dim wd_piniciovenda As Date
        ' Widens the sales lookup backwards so a sale recorded before the SAT emission date still
        ' counts as matching. For example, wd_inicio 2024-03-10 gives a sales start of 2024-02-09,
        ' while the upper bound stays wd_final.
        wd_piniciovenda = wd_inicio.AddDays(-30)

        Dim da As SqlDataAdapter

        ' Comando principal
        Dim cms As New SqlCommand
        cms.Connection = conn
        ' A 600-second timeout allows for the NOT IN subquery over a long date range.
        cms.CommandTimeout = 600
        cms.CommandText = "select codigo from repositoriosat " &
                          wc_filtro
        cms.Parameters.Add("pinicio", SqlDbType.Date)
        cms.Parameters.Add("pfinal", SqlDbType.Date)
        cms.Parameters.Add("piniciovenda", SqlDbType.Date)
        If wn_loja <> 0 Then
            cms.Parameters.Add("pcod_loja", SqlDbType.Int)
        End If
        cms.Parameters("pinicio").Value = wd_inicio
        cms.Parameters("pfinal").Value = wd_final
        cms.Parameters("piniciovenda").Value = wd_piniciovenda
        If wn_loja <> 0 Then
            cms.Parameters("pcod_loja").Value = wn_loja
        End If

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            ' On failure the caller gets a table with no columns, which tells it apart from a
            ' valid query that returned no rows.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Returns three tables for one store and period: "ativas" holds items of tiposn=0 sales from
    ''' venda_item/venda_cabec, "canceladas" holds the same columns from venda_itemex/venda_cabecex,
    ''' and "sat" holds SAT emissions with no matching sale. Unlike nfeConsulta_satemitido_semvenda,
    ''' there is no all-stores branch and no 30-day widening.
    ''' </summary>
    Public Function nfeConsulta_impostos_total(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As DataSet

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataSet
        ' The Fill calls below look these tables up by name, so each name here must match the one
        ' used there.
        Rotinas.criar_tabela("ativas", retorno)
        Rotinas.criar_tabela("canceladas", retorno)
        Rotinas.criar_tabela("sat", retorno)
        ' ============================================================

        Dim da As SqlDataAdapter

        ' Tabela ativas
        Dim cmsAtivas As New SqlCommand
        cmsAtivas.Connection = conn
        ' vlicms, vlpis and vlcofins are returned as zero decimal columns and are not computed
        ' here. The LEFT JOIN keeps sales that have no SAT record, leaving sat_chaveacesso null
        ' for them. precototal is qtde times precoliquido per item, and only items with qtde > 0
        ' are included.
        cmsAtivas.CommandText = "select venda_item.cod_venda, produto.codbarras, modelo.cod_grupo, modelo.cod_genero, modelo.cod_categoria, modelo.descricao as descricao_modelo, venda_cabec.dtvenda, venda_item.precoliquido, venda_item.qtde, venda_item.qtde * venda_item.precoliquido as precototal,repositoriosat.sat_chaveacesso, cast(0 as decimal) as vlicms, cast(0 as decimal) as vlpis, cast(0 as decimal) as vlcofins from  venda_item  inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  inner join modelo on modelo_cor.cod_modelo=modelo.codigo  left join repositoriosat on repositoriosat.cod_venda=venda_cabec.codigo  where venda_item.qtde > 0 and tiposn=0 and venda_cabec.cod_loja=@pcod_loja and venda_cabec.dtvenda >= @pinicio and venda_cabec.dtvenda <= @pfinal"
        cmsAtivas.Parameters.Add("pinicio", SqlDbType.Date)
        cmsAtivas.Parameters.Add("pfinal", SqlDbType.Date)
        cmsAtivas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmsAtivas.Parameters("pinicio").Value = wd_inicio
        cmsAtivas.Parameters("pfinal").Value = wd_final
        cmsAtivas.Parameters("pcod_loja").Value = wn_loja

        ' Tabela canceladas
        Dim cmsCanceladas As New SqlCommand
        cmsCanceladas.Connection = conn
        ' Mirrors the "ativas" query column for column over the *ex tables, so both tables share
        ' the same layout.
        cmsCanceladas.CommandText = "select venda_itemex.cod_venda, produto.codbarras, modelo.cod_grupo, modelo.cod_genero, modelo.cod_categoria, modelo.descricao as descricao_modelo, venda_cabecex.dtvenda, venda_itemex.precoliquido, venda_itemex.qtde, venda_itemex.qtde * venda_itemex.precoliquido as precototal,repositoriosat.sat_chaveacesso, cast(0 as decimal) as vlicms, cast(0 as decimal) as vlpis, cast(0 as decimal) as vlcofins from  venda_itemex  inner join venda_cabecex on venda_itemex.cod_venda=venda_cabecex.codigo inner join produto on venda_itemex.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo  inner join modelo on modelo_cor.cod_modelo=modelo.codigo  left join repositoriosat on repositoriosat.cod_venda=venda_cabecex.codigo  where venda_itemex.qtde > 0 and tiposn=0 and venda_cabecex.cod_loja=@pcod_loja and venda_cabecex.dtvenda >= @pinicio and venda_cabecex.dtvenda <= @pfinal"
        cmsCanceladas.Parameters.Add("pinicio", SqlDbType.Date)
        cmsCanceladas.Parameters.Add("pfinal", SqlDbType.Date)
        cmsCanceladas.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmsCanceladas.Parameters("pinicio").Value = wd_inicio
        cmsCanceladas.Parameters("pfinal").Value = wd_final
        cmsCanceladas.Parameters("pcod_loja").Value = wn_loja

        ' Tabela sat
        Dim cmsSat As New SqlCommand
        cmsSat.Connection = conn
        ' Uses the same pinicio/pfinal pair for both the emission and the sale dates, so a sale
        ' just before wd_inicio is not matched and its SAT record is listed.
        cmsSat.CommandText = "select cod_venda from repositoriosat where dtemissao>=@pinicio and dtemissao<=@pfinal and cod_loja=@pcod_loja and cod_venda not in (select codigo from venda_cabec where tiposn=0 and dtvenda>=@pinicio and dtvenda<=@pfinal and cod_loja=@pcod_loja)"
        cmsSat.Parameters.Add("pinicio", SqlDbType.Date)
        cmsSat.Parameters.Add("pfinal", SqlDbType.Date)
        cmsSat.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmsSat.Parameters("pinicio").Value = wd_inicio
        cmsSat.Parameters("pfinal").Value = wd_final
        cmsSat.Parameters("pcod_loja").Value = wn_loja

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cmsAtivas)
            da.Fill(retorno.Tables("ativas"))
            da = New SqlDataAdapter(cmsCanceladas)
            da.Fill(retorno.Tables("canceladas"))
            da = New SqlDataAdapter(cmsSat)
            da.Fill(retorno.Tables("sat"))
        Catch ex As Exception
            ' The fills share one Try block, so if any of them fails, tables already filled are
            ' discarded as well and the caller receives a DataSet with no tables.
            retorno.Tables.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Returns the colours ("cor") and the distinct sizes ("tamanho") that exist for one model.
    ''' </summary>
    Public Function dsNFE_carrega_cor_tamanho_produto(ByVal wn_registro As Integer, ByVal wn_codigomodelo As Integer) As DataSet

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataSet
        Rotinas.criar_tabela("cor", retorno)
        Rotinas.criar_tabela("tamanho", retorno)
        ' ============================================================

        Dim da As SqlDataAdapter

        ' Cores do modelo
        Dim cmsCor As New SqlCommand
        cmsCor.Connection = conn
        cmsCor.CommandText = "select codigo,cor_aux from modelo_cor where cod_modelo=@pcod_modelo"
        cmsCor.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmsCor.Parameters("pcod_modelo").Value = wn_codigomodelo

        ' Tamanhos do modelo
        Dim cmsTamanho As New SqlCommand
        cmsTamanho.Connection = conn
        ' A size is reached through produto, so it would appear once per colour that has it. The
        ' GROUP BY collapses those repeats to one row per size.
        cmsTamanho.CommandText = "select tamanho.codigo,tamanho.descricao from produto inner join tamanho on tamanho.codigo=produto.cod_tamanho inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where cod_modelo=@pcod_modelo group by tamanho.codigo,tamanho.descricao"
        cmsTamanho.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmsTamanho.Parameters("pcod_modelo").Value = wn_codigomodelo

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cmsCor)
            da.Fill(retorno.Tables("cor"))
            da = New SqlDataAdapter(cmsTamanho)
            da.Fill(retorno.Tables("tamanho"))
        Catch ex As Exception
            retorno.Tables.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Lists purchase receipts of a model's products, with supplier, invoice and access-key data,
    ''' in receipt date order. The filter depends on which of colour and size are given, with 0
    ''' meaning "not given".
    ''' </summary>
    Public Function nfeConsulta_chaves_acesso(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wn_codmodelocor As Integer, ByVal wn_codtamanho As Integer) As DataTable

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataTable("retorno")
        ' ============================================================

        Dim wc_filtro As String
        ' Cases: colour and size both set gives colour and size. Colour only gives colour. Size
        ' only gives size within the model. Neither gives the whole model. For example,
        ' wn_codmodelocor=0 and wn_codtamanho=5 takes the third branch and matches size 5 across
        ' every colour of wn_codmodelo. When a colour is given, wn_codmodelo is not used in the
        ' filter.
        If wn_codmodelocor <> 0 And wn_codtamanho <> 0 Then
            wc_filtro = "produto.cod_tamanho=@pcod_tamanho and cod_modelocor=@pcod_modelocor"
        ElseIf wn_codmodelocor <> 0 And wn_codtamanho = 0 Then
            wc_filtro = "cod_modelocor=@pcod_modelocor"
        ElseIf wn_codtamanho <> 0 And wn_codmodelocor = 0 Then
            wc_filtro = "produto.cod_tamanho=@pcod_tamanho and modelo_cor.cod_modelo=@pcod_modelo"
        Else
            wc_filtro = "cod_modelo=@pcod_modelo"
        End If

        Dim da As SqlDataAdapter

        ' Comando principal
        Dim cms As New SqlCommand
        cms.Connection = conn
        cms.CommandText = "select recebido,pedcompra_recebeitens.precocusto,pedcompra_recebeitens.precovenda,cod_loja,data,numeronf,serienf,valornf,emissaonf,chaveacessonfe,cor_aux,cnpj,razao,tamanho.descricao as descricao_tamanho from  pedcompra_recebeitens  inner join pedcompra_recebecabec on pedcompra_recebeitens.cod_recebecabec=pedcompra_recebecabec.codigo  inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo  inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join fornecedor_endereco on pedcompra_recebecabec.chavecnpjfornecedor=fornecedor_endereco.chave inner join tamanho on produto.cod_tamanho=tamanho.codigo where " &
                          wc_filtro &
                          " order by data"
        ' All three parameters are bound every time, though the chosen filter text may refer to
        ' only some of them.
        cms.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cms.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cms.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        cms.Parameters("pcod_modelo").Value = wn_codmodelo
        cms.Parameters("pcod_modelocor").Value = wn_codmodelocor
        cms.Parameters("pcod_tamanho").Value = wn_codtamanho

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Returns receipt items for every receipt header code in tbCodigos. Each row of tbCodigos must
    ''' have a "codigo" column.
    ''' </summary>
    Public Function nfeEntradasRecebimento(ByVal wn_registro As Integer, ByVal tbCodigos As DataTable) As DataTable

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataTable("retorno")
        ' ============================================================

        Dim i As Integer
        Dim da As SqlDataAdapter

        ' Comando principal
        Dim cms As New SqlCommand
        cms.Connection = conn
        cms.CommandText = "select codbarras, produto.codEAN, categoria.descricao as descricao_categoria, modelo.descricao as descricao_modelo, pedcompra_recebeitens.recebido, modelo.ncm, unidade.descricao as descricao_unidade, modelo_cor.cor_aux, tamanho.descricao as descricao_tamanho, pedcompra_recebeitens.precocusto from  pedcompra_recebeitens inner join produto on pedcompra_recebeitens.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join unidade on modelo.cod_unidade=unidade.codigo inner join categoria on modelo.cod_categoria=categoria.codigo where pedcompra_recebeitens.cod_recebecabec=@pcod_recebecabec order by  pedcompra_recebeitens.codigo"
        cms.Parameters.Add("pcod_recebecabec", SqlDbType.Int)

        ' Fill no dataset
        Try
            ' The command and adapter are reused; each pass only changes @pcod_recebecabec. Fill
            ' appends, so rows accumulate in the order of tbCodigos, each group ordered by item
            ' code. The first Fill also creates the columns.
            da = New SqlDataAdapter(cms)
            ' With an empty tbCodigos, Fill never runs and the result has no columns, the same
            ' shape as the failure case.
            For i = 0 To tbCodigos.Rows.Count - 1
                With tbCodigos.Rows(i)
                    cms.Parameters("pcod_recebecabec").Value = .Item("codigo")
                    da.Fill(retorno)
                End With
            Next
        Catch ex As Exception
            ' A failure part-way through also clears the columns, discarding rows already added
            ' for earlier codes.
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Builds one row per input barcode with its brand. A barcode whose product or brand is not
    ''' found gets an empty brand rather than being left out.
    ''' </summary>
    Public Function nfeMarcasItens(ByVal wn_registro As Integer, ByVal tbCodigos As DataTable) As DataTable

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("codbarras", GetType(String))
        retorno.Columns.Add("marca", GetType(String))
        ' ============================================================

        Dim dr As SqlDataReader

        ' Comando principal
        Dim cms As New SqlCommand
        cms.Connection = conn
        cms.CommandText = "select marca.descricao from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo where produto.codbarras=@pcodbarras"
        cms.Parameters.Add("pcodbarras", SqlDbType.VarChar)

        Try
            ' The connection is opened explicitly because ExecuteReader, unlike
            ' SqlDataAdapter.Fill, requires an open connection. It stays open for the whole loop.
            Rotinas.abrir_cnSQL(conn)
            Dim i As Integer
            Dim wc_marca As String
            For i = 0 To tbCodigos.Rows.Count - 1
                With tbCodigos.Rows(i)
                    ' The brand is reset on each pass so a miss never inherits the previous
                    ' barcode's brand.
                    wc_marca = ""
                    cms.Parameters("pcodbarras").Value = .Item("codbarras")
                    dr = cms.ExecuteReader()
                    If dr.Read() Then
                        wc_marca = dr.GetString(0)
                    End If
                    ' The reader must be closed before the next ExecuteReader on the same
                    ' connection.
                    dr.Close()
                    ' Exactly one row is added per iteration, so retorno.Rows(i) is the row just
                    ' added and lines up with tbCodigos.Rows(i).
                    retorno.Rows.Add()
                    retorno.Rows(i).Item("codbarras") = .Item("codbarras")
                    retorno.Rows(i).Item("marca") = wc_marca
                End With
            Next
            Rotinas.fechar_cn(conn)
            ' Marks the built rows as unchanged.
            retorno.AcceptChanges()
        Catch ex As Exception
            ' The connection is also closed on failure before the columns are cleared.
            Rotinas.fechar_cn(conn)
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Reads repositorio_nfe_arquivomorto for a date range. With wn_tipodata 1 it filters and sorts
    ''' by datainclusao; any other value uses emissaonf.
    ''' </summary>
    Public Function nfeConsulta_repositorioNFE_Morto(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer) As DataTable

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataTable("retorno")
        ' ============================================================

        Dim wc_filtro As String
        Dim wc_order As String
        If wn_tipodata = 1 Then
            ' The trailing space is required because the filter and order text are joined
            ' directly, with no separator between them.
            wc_filtro = "where datainclusao>=@pinicio and datainclusao<=@pfinal "
            wc_order = "order by datainclusao"
        Else
            wc_filtro = "where emissaonf>=@pinicio and emissaonf<=@pfinal "
            wc_order = "order by emissaonf"
        End If

        Dim da As SqlDataAdapter

        ' Comando principal
        Dim cms As New SqlCommand
        cms.Connection = conn
        cms.CommandText = "select * from repositorio_nfe_arquivomorto " &
                          wc_filtro &
                          wc_order
        cms.Parameters.Add("pinicio", SqlDbType.Date)
        cms.Parameters.Add("pfinal", SqlDbType.Date)
        cms.Parameters("pinicio").Value = wd_inicio
        cms.Parameters("pfinal").Value = wd_final

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cms)
            da.Fill(retorno)
        Catch ex As Exception
            retorno.Columns.Clear()
        End Try

        Return retorno

    End Function

    ''' <summary>
    ''' Loads everything needed to match one repository invoice against open purchase orders. The
    ''' result holds seven tables: candidate order items, the invoice's products, duplicates, info
    ''' and emitter, the latest cp_nota for the access key, and the active stores.
    ''' </summary>
    Public Function dsNFE_Pedidos_Candidatos_Conciliacao(ByVal wn_registro As Integer, ByVal wn_codigorepositorio As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wc_cnpjfornecedor As String, ByVal wc_chaveacesso As String) As DataSet

        Dim conn As New SqlConnection
        conn.ConnectionString = string_conexao(wn_registro)

        ' Retorno
        Dim retorno As New DataSet
        Rotinas.criar_tabela("pedcompra_item", retorno)
        Rotinas.criar_tabela("repositorio_nfe_prod", retorno)
        Rotinas.criar_tabela("repositorio_nfe_dup", retorno)
        Rotinas.criar_tabela("repositorio_nfe_info", retorno)
        Rotinas.criar_tabela("repositorio_nfe_emitente", retorno)
        Rotinas.criar_tabela("cp_nota", retorno)
        Rotinas.criar_tabela("lojasatualizacao", retorno)
        ' ============================================================

        Dim da As SqlDataAdapter

        ' Itens de pedidos de compra
        Dim cmsPedido As New SqlCommand
        cmsPedido.Connection = conn
        ' Candidates are items of the given store whose order belongs to a supplier with the given
        ' CNPJ, with delivery between the dates, a non-zero saldo, conciliadoxml=0 and cod_status
        ' other than 3. Items are sorted by order, colour and size ordem. ID and controle are
        ' returned as empty strings.
        cmsPedido.CommandText = "select cast('' as varchar) as ID, cast('' as varchar) as controle, pedcompra.codigo as codigopai, pedcompra.codigopedido, pedcompra.dtemissao, pedcompra.dtentrega, pedcompra_item.codigo as codigofilho, pedcompra_item.cod_produto, produto.codEAN, modelo_cor.cor_aux, modelo.descricao as descricao_modelo, tamanho.descricao as descricao_tamanho, modelo.ncm, pedcompra_item.cod_modelo, pedcompra_item.precocusto, pedcompra_item.precocustobruto, pedcompra_item.precovenda, pedcompra_item.qtde, pedcompra_item.recebido, pedcompra_item.saldo from  pedcompra_item inner join pedcompra on pedcompra.codigo=pedcompra_item.cod_pedcompra inner join produto on produto.codigo=pedcompra_item.cod_produto inner join modelo_cor on modelo_cor.codigo=produto.cod_modelocor inner join modelo on modelo.codigo=modelo_cor.cod_modelo inner join tamanho on produto.cod_tamanho=tamanho.codigo where pedcompra_item.cod_loja=@pcod_loja and pedcompra.cod_fornecedor in (select cod_fornecedor from fornecedor_endereco where cnpj=@pcnpj) and pedcompra.dtentrega>=@pinicio and pedcompra.dtentrega<=@pfinal and pedcompra_item.saldo<>0 and pedcompra_item.conciliadoxml=0 and pedcompra.cod_status<>3 order by pedcompra.codigo,modelo_cor.cor_aux,tamanho.ordem"
        cmsPedido.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmsPedido.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmsPedido.Parameters.Add("pinicio", SqlDbType.Date)
        cmsPedido.Parameters.Add("pfinal", SqlDbType.Date)
        cmsPedido.Parameters("pcod_loja").Value = wn_loja
        cmsPedido.Parameters("pcnpj").Value = wc_cnpjfornecedor
        cmsPedido.Parameters("pinicio").Value = wd_inicio
        cmsPedido.Parameters("pfinal").Value = wd_final

        ' Produtos da nota no repositorio
        Dim cmsProd As New SqlCommand
        cmsProd.Connection = conn
        ' Adds the same empty ID and controle columns ahead of the invoice product columns, so
        ' both tables carry them.
        cmsProd.CommandText = "select cast('' as varchar) as ID,cast('' as varchar) as controle,* from repositorio_nfe_prod where cod_cabec=@pcod_cabec"
        cmsProd.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmsProd.Parameters("pcod_cabec").Value = wn_codigorepositorio

        ' Duplicatas da nota no repositorio
        Dim cmsDup As New SqlCommand
        cmsDup.Connection = conn
        ' The duplicates, info and emitter queries all select by the same repository header code,
        ' wn_codigorepositorio.
        cmsDup.CommandText = "select * from repositorio_nfe_dup where cod_cabec=@pcod_cabec"
        cmsDup.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmsDup.Parameters("pcod_cabec").Value = wn_codigorepositorio

        ' Informacoes da nota no repositorio
        Dim cmsInfo As New SqlCommand
        cmsInfo.Connection = conn
        cmsInfo.CommandText = "select * from repositorio_nfe_info where cod_cabec=@pcod_cabec"
        cmsInfo.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmsInfo.Parameters("pcod_cabec").Value = wn_codigorepositorio

        ' Emitente da nota no repositorio
        Dim cmsEmitente As New SqlCommand
        cmsEmitente.Connection = conn
        cmsEmitente.CommandText = "select * from repositorio_nfe_emitente where cod_cabec=@pcod_cabec"
        cmsEmitente.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cmsEmitente.Parameters("pcod_cabec").Value = wn_codigorepositorio

        ' Nota de contas a pagar pela chave de acesso
        Dim cmsNota As New SqlCommand
        cmsNota.Connection = conn
        ' TOP 1 with ORDER BY codigo DESC picks the highest-coded note for this access key. ISNULL
        ' turns a missing order link into 0. If no note exists, the table is left empty.
        cmsNota.CommandText = "select top 1 codigo,isnull(cod_pedido,0) as cod_pedido from cp_nota where chaveacesso=@pchaveacesso order by codigo desc"
        cmsNota.Parameters.Add("pchaveacesso", SqlDbType.VarChar)
        cmsNota.Parameters("pchaveacesso").Value = wc_chaveacesso

        ' Lojas ativas
        Dim cmsLojas As New SqlCommand
        cmsLojas.Connection = conn
        ' Takes no parameters and returns the codes of every store with ativo=1.
        cmsLojas.CommandText = "select codigo from loja where ativo=1"

        ' Fill no dataset
        Try
            da = New SqlDataAdapter(cmsPedido)
            da.Fill(retorno.Tables("pedcompra_item"))
            da = New SqlDataAdapter(cmsProd)
            da.Fill(retorno.Tables("repositorio_nfe_prod"))
            da = New SqlDataAdapter(cmsDup)
            da.Fill(retorno.Tables("repositorio_nfe_dup"))
            da = New SqlDataAdapter(cmsInfo)
            da.Fill(retorno.Tables("repositorio_nfe_info"))
            da = New SqlDataAdapter(cmsEmitente)
            da.Fill(retorno.Tables("repositorio_nfe_emitente"))
            da = New SqlDataAdapter(cmsNota)
            da.Fill(retorno.Tables("cp_nota"))
            da = New SqlDataAdapter(cmsLojas)
            da.Fill(retorno.Tables("lojasatualizacao"))
        Catch ex As Exception
            ' As in the other functions, one failed Fill clears all seven tables, including those
            ' already loaded.
            retorno.Tables.Clear()
        End Try

        Return retorno

    End Function

End Module
