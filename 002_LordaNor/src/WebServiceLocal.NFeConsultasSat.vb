' Data-access functions for the WebServiceLocal module, covering NF-e notes, SAT coupons and
' received purchase notes on SQL Server. Each function builds its own connection from
' string_conexao(wn_registro), so wn_registro selects which database is used. Every command is
' parameterized except for table names chosen from a fixed Select Case. The two write functions
' run their commands inside one SqlTransaction and report the outcome in a single-row table with
' mensagem and vf. The read functions return filled DataTables or DataSets, and on any exception
' they hand back a table with no columns or a DataSet with no tables.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data
Imports System.Web
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Text.RegularExpressions

Partial Module WebServiceLocal
    ''' <summary>
    ''' Stores a public link and its XML for a note as two rows in one transaction: the link row in
    ''' nfe_cabeclinks, then the XML row in nfe_cabecxml pointing at it. Returns the one-row retorno
    ''' table, with vf True and an empty mensagem only after the commit succeeds.
    ''' </summary>
    Public Function frmNFE_NotaSalvar_InclusaoXML(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wc_xmlsat As String, ByVal wc_linkpublico As String, ByVal wd_data As Date, ByVal wn_tipo As Integer, ByVal wn_seq As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' The row is created up front with vf False, so every early return already carries a
        ' failure flag unless success is set explicitly.
        Dim dtret As dsRetornoWeb.retornoDataTable = New dsRetornoWeb.retornoDataTable


        dtret.Rows.Add()
        dtret.Rows(0)("mensagem") = ""
        dtret.Rows(0)("vf") = False

        Dim cms As SqlClient.SqlCommand

        cms = New SqlClient.SqlCommand
        cms.Connection = cn
        ' The batch ends with scope_identity, so ExecuteScalar returns the codigo generated by
        ' this insert and not one produced by a trigger or by another session.
        cms.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link,cceseq) values (@pdata,@pcod_cabec,@pcod_tipo,@plink,@pcceseq); select cast(scope_identity() as int)"
        cms.Parameters.Add("pdata", SqlDbType.DateTime)
        cms.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cms.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cms.Parameters.Add("plink", SqlDbType.VarChar)
        cms.Parameters.Add("pcceseq", SqlDbType.Int)
        cms.Parameters("pdata").Value = wd_data
        cms.Parameters("pcod_cabec").Value = wn_codnota
        cms.Parameters("pcod_tipo").Value = wn_tipo
        cms.Parameters("plink").Value = wc_linkpublico
        cms.Parameters("pcceseq").Value = wn_seq

        Dim cms3 As SqlClient.SqlCommand

        cms3 = New SqlClient.SqlCommand
        cms3.Connection = cn
        cms3.CommandText = "insert into nfe_cabecxml (cod_cabec,cod_link,cod_tipo,xmlsat) values (@pcod_cabec,@pcod_link,@pcod_tipo,@pxmlsat)"
        cms3.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cms3.Parameters.Add("pcod_link", SqlDbType.Int)
        cms3.Parameters.Add("pcod_tipo", SqlDbType.Int)
        ' Size -1 maps to varchar(max), so a large SAT XML is sent whole instead of being cut to a
        ' fixed length.
        cms3.Parameters.Add("pxmlsat", SqlDbType.VarChar, -1)
        cms3.Parameters("pcod_cabec").Value = wn_codnota
        cms3.Parameters("pcod_tipo").Value = wn_tipo
        cms3.Parameters("pxmlsat").Value = wc_xmlsat


        Dim tran As SqlClient.SqlTransaction
        Dim wn_codlinkprodutos As Integer = 0

        Try
            ' Opening the connection and starting the transaction share one Try, so failing at
            ' either point gives the fixed connection message and no command runs.
            abrir_cnSQL(cn)

            ' SqlClient refuses to run a command on a connection with an open local transaction
            ' unless that command's Transaction is set. Both commands must be enlisted before
            ' any of them executes.
            tran = cn.BeginTransaction
            cms3.Transaction = tran
            cms.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            dtret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtret.Rows(0)("vf") = False
            Return dtret
        End Try

        Try
            ' The link insert returns its codigo, which becomes cod_link for the XML row.
            wn_codlinkprodutos = cms.ExecuteScalar

            ' This value can only be set after the first insert has returned, which is why the XML
            ' insert must run second.
            cms3.Parameters("pcod_link").Value = wn_codlinkprodutos

            cms3.ExecuteNonQuery()


            ' Nothing from either insert is kept until this commit, so a failed XML insert also
            ' leaves no orphan link row.
            tran.Commit()

            fechar_cn(cn)

            dtret.Rows(0)("mensagem") = ""
            dtret.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                ' Rollback can itself throw, for example when the connection has dropped, and the
                ' inner Catch then returns the generic communication message instead of the
                ' formatted error.
                tran.Rollback()
                fechar_cn(cn)
                dtret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtret.Rows(0)("vf") = False
            Catch ex2 As Exception
                fechar_cn(cn)
                dtret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtret.Rows(0)("vf") = False
            End Try
        End Try


        Return dtret
    End Function
    ''' <summary>
    ''' Loads one note with every lookup needed to rebuild it, each into its own named table in a
    ''' single DataSet. The header is read first, and its cod_emissor, cod_cfop and
    ''' cod_transportadora drive the store, CFOP, carrier and credit-rule queries. Callers get
    ''' either all tables filled or a DataSet with no tables at all.
    ''' </summary>
    Public Function NFeCarregarNFECompleta(ByVal wn_registro As Integer, ByVal wn_codnota As Integer) As DataSet
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        'adaptadores
        Dim da As SqlClient.SqlDataAdapter

        Dim dcorr As DataSet = New DataSet


        ' Thirteen tables are created up front under fixed names, and every Fill below targets one
        ' of them by that name.
        criar_tabela("nfe_cabec", dcorr)
        criar_tabela("nfe_itens", dcorr)
        criar_tabela("loja", dcorr)
        criar_tabela("nfe_cfop", dcorr)
        criar_tabela("nfe_transportadora", dcorr)
        criar_tabela("nfe_ref", dcorr)
        criar_tabela("nfe_estados", dcorr)
        criar_tabela("nfe_autorizados", dcorr)
        criar_tabela("nfe_cfopaproveitacredito", dcorr)
        criar_tabela("hora", dcorr)
        criar_tabela("parametros", dcorr)
        criar_tabela("a_estado", dcorr)
        criar_tabela("mp_parametros", dcorr)


        Dim cms_cabec As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_cabec.Connection = cn
        ' The connection is never opened here: SqlDataAdapter.Fill opens a closed connection for
        ' each call and closes it again afterwards.
        cms_cabec.CommandText = "Select * from nfe_cabec where codigo=@pcodigo"
        cms_cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cms_cabec.Parameters("pcodigo").Value = wn_codnota

        Dim cms_itens As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_itens.Connection = cn
        cms_itens.CommandText = "Select * from nfe_itens where cod_cabec=@pcod_cabec"
        cms_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cms_itens.Parameters("pcod_cabec").Value = wn_codnota

        Dim cms_loja As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_loja.Connection = cn
        cms_loja.CommandText = "Select * from loja where codigo=@pcodigo"
        cms_loja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cms_cfop As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_cfop.Connection = cn
        cms_cfop.CommandText = "Select * from nfe_cfop where codigo=@pcodigo"
        cms_cfop.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cms_transportadora As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_transportadora.Connection = cn
        cms_transportadora.CommandText = "Select * from nfe_transportadora where codigo=@pcodigo"
        cms_transportadora.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cms_ref As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_ref.Connection = cn
        cms_ref.CommandText = "Select * from nfe_ref where cod_cabec=@pcod_cabec"
        cms_ref.Parameters.Add("pcod_cabec", SqlDbType.Int)
        cms_ref.Parameters("pcod_cabec").Value = wn_codnota


        Dim cms_estados As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_estados.Connection = cn
        cms_estados.CommandText = "Select * from nfe_estados"

        Dim cms_ccorrentecab As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_ccorrentecab.Connection = cn
        cms_ccorrentecab.CommandText = "Select * from nfe_autorizados"

        Dim cms_cfopAproveitaCredito As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_cfopAproveitaCredito.Connection = cn
        cms_cfopAproveitaCredito.CommandText = "Select * from nfe_cfopaproveitacredito where cod_cfop=@pcod_cfop and cod_loja=@pcod_loja order by codigo"
        cms_cfopAproveitaCredito.Parameters.Add("pcod_cfop", SqlDbType.Int)
        cms_cfopAproveitaCredito.Parameters.Add("pcod_loja", SqlDbType.Int)


        Dim cms_hora As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_hora.Connection = cn
        ' Returns the database server's clock in the hora table, so callers can use server time
        ' rather than the client's local time.
        cms_hora.CommandText = "select getdate() as horaservidor"

        Dim cms_reformatributaria As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_reformatributaria.Connection = cn
        cms_reformatributaria.CommandText = "select fase_reforma_tributaria from parametros"

        Dim cms_estadolocal As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_estadolocal.Connection = cn
        cms_estadolocal.CommandText = "select * from a_estado"

        Dim cms_xml As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_xml.Connection = cn
        ' Only the FTP host, user and password columns are loaded from mp_parametros, into the
        ' table of the same name.
        cms_xml.CommandText = "select ftp_host,ftp_usuario,ftp_senha from mp_parametros"

        Try

            da = New SqlClient.SqlDataAdapter(cms_cabec)
            da.Fill(dcorr.Tables("nfe_cabec"))

            ' No header row means the note code does not exist. The other queries depend on header
            ' values, so they are skipped and the tables are removed.
            If dcorr.Tables("nfe_cabec").Rows.Count <> 0 Then
                da = New SqlClient.SqlDataAdapter(cms_itens)
                da.Fill(dcorr.Tables("nfe_itens"))

                ' Rows(0) is used because the header query filters on the primary codigo, so at
                ' most one header row is expected.
                cms_loja.Parameters("pcodigo").Value = dcorr.Tables("nfe_cabec").Rows(0)("cod_emissor")
                da = New SqlClient.SqlDataAdapter(cms_loja)
                da.Fill(dcorr.Tables("loja"))

                cms_cfop.Parameters("pcodigo").Value = dcorr.Tables("nfe_cabec").Rows(0)("cod_cfop")
                da = New SqlClient.SqlDataAdapter(cms_cfop)
                da.Fill(dcorr.Tables("nfe_cfop"))

                ' A note without a carrier keeps an empty nfe_transportadora table; the adapter is
                ' never run with a null parameter.
                If Not IsDBNull(dcorr.Tables("nfe_cabec").Rows(0)("cod_transportadora")) Then
                    cms_transportadora.Parameters("pcodigo").Value = dcorr.Tables("nfe_cabec").Rows(0)("cod_transportadora")
                    da = New SqlClient.SqlDataAdapter(cms_transportadora)
                    da.Fill(dcorr.Tables("nfe_transportadora"))
                End If

                da = New SqlClient.SqlDataAdapter(cms_ref)
                da.Fill(dcorr.Tables("nfe_ref"))

                da = New SqlClient.SqlDataAdapter(cms_estados)
                da.Fill(dcorr.Tables("nfe_estados"))

                da = New SqlClient.SqlDataAdapter(cms_ccorrentecab)
                da.Fill(dcorr.Tables("nfe_autorizados"))

                ' The credit-use rules are filtered by both the header's CFOP and its emitting
                ' store, and ordered by codigo so callers get a stable sequence.
                cms_cfopAproveitaCredito.Parameters("pcod_cfop").Value = dcorr.Tables("nfe_cabec").Rows(0)("cod_cfop")
                cms_cfopAproveitaCredito.Parameters("pcod_loja").Value = dcorr.Tables("nfe_cabec").Rows(0)("cod_emissor")
                da = New SqlClient.SqlDataAdapter(cms_cfopAproveitaCredito)
                da.Fill(dcorr.Tables("nfe_cfopaproveitacredito"))

                da = New SqlClient.SqlDataAdapter(cms_hora)
                da.Fill(dcorr.Tables("hora"))

                da = New SqlClient.SqlDataAdapter(cms_reformatributaria)
                da.Fill(dcorr.Tables("parametros"))

                da = New SqlClient.SqlDataAdapter(cms_estadolocal)
                da.Fill(dcorr.Tables("a_estado"))

                da = New SqlClient.SqlDataAdapter(cms_xml)
                da.Fill(dcorr.Tables("mp_parametros"))


            Else
                ' Clearing the collection removes all thirteen tables. Callers must check whether
                ' nfe_cabec exists before reading rows, not only whether it is empty.
                dcorr.Tables.Clear()
            End If

        Catch ex As Exception
            ' A failure partway through also drops the tables that were already filled, so a
            ' partly loaded note is never returned.
            dcorr.Tables.Clear()
        End Try



        Return dcorr

    End Function
    ''' <summary>
    ''' Gives the note the next number for its emitting store. It reads loja.ultimanota, adds one,
    ''' and writes the result to both nfe_cabec.nota and loja.ultimanota in one transaction. Returns
    ''' that number in the codigo column, or 0 when vf is False.
    ''' </summary>
    Public Function NFeConsultarAtualizarNumeroNFe(ByVal wn_registro As Integer, ByVal wn_codnota As Integer, ByVal wn_codemissor As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' Unlike the typed retorno table used for the XML insert, this table is built by hand so
        ' it can also carry the codigo column.
        Dim dtret As DataTable = New DataTable("retorno")

        dtret.Columns.Add("mensagem", GetType(String))
        dtret.Columns.Add("vf", GetType(Boolean))
        dtret.Columns.Add("codigo", GetType(Integer))

        dtret.Rows.Add()
        dtret.Rows(0)("mensagem") = ""
        dtret.Rows(0)("vf") = False
        dtret.Rows(0)("codigo") = 0

        Dim cms_ultimanota As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_ultimanota.Connection = cn
        ' The updlock hint holds an update lock on the store row until the transaction ends. A
        ' second call for the same emissor waits here, so two notes cannot read the same
        ' ultimanota.
        cms_ultimanota.CommandText = "select ultimanota from loja with (updlock, rowlock) where codigo=@pcodigo"
        cms_ultimanota.Parameters.Add("pcodigo", SqlDbType.Int)
        cms_ultimanota.Parameters("pcodigo").Value = wn_codemissor

        Dim cms_nfe_cabec_update As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_nfe_cabec_update.Connection = cn
        cms_nfe_cabec_update.CommandText = "update nfe_cabec set nota=@pnota where codigo=@pcodigo"
        cms_nfe_cabec_update.Parameters.Add("pnota", SqlDbType.Int)
        cms_nfe_cabec_update.Parameters.Add("pcodigo", SqlDbType.Int)
        cms_nfe_cabec_update.Parameters("pcodigo").Value = wn_codnota

        Dim cms_loja_update As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms_loja_update.Connection = cn
        cms_loja_update.CommandText = "update loja set ultimanota=@pultimanota where codigo=@pcodigo"
        cms_loja_update.Parameters.Add("pultimanota", SqlDbType.Int)
        cms_loja_update.Parameters.Add("pcodigo", SqlDbType.Int)
        cms_loja_update.Parameters("pcodigo").Value = wn_codemissor

        Dim tran As SqlClient.SqlTransaction
        Dim wn_ultimanota As Integer = 0

        Try
            abrir_cnSQL(cn)

            tran = cn.BeginTransaction

            cms_ultimanota.Transaction = tran
            cms_nfe_cabec_update.Transaction = tran
            cms_loja_update.Transaction = tran

        Catch ex As Exception
            fechar_cn(cn)
            dtret.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtret.Rows(0)("vf") = False
            dtret.Rows(0)("codigo") = 0
            Return dtret
        End Try

        Try

            ' If no store matches, ExecuteScalar returns Nothing and the implicit conversion gives
            ' 0, so numbering starts at 1. A null ultimanota fails to convert and goes to the
            ' rollback path.
            wn_ultimanota = cms_ultimanota.ExecuteScalar

            ' For example, ultimanota 150 becomes 151, which is written to the note and to the
            ' store and returned in codigo.
            wn_ultimanota = wn_ultimanota + 1

            cms_nfe_cabec_update.Parameters("pnota").Value = wn_ultimanota
            cms_nfe_cabec_update.ExecuteNonQuery()

            cms_loja_update.Parameters("pultimanota").Value = wn_ultimanota
            ' The store counter is advanced only after the note is updated. Both writes commit or
            ' roll back together, so the counter never moves without a numbered note.
            cms_loja_update.ExecuteNonQuery()


            ' Committing releases the update lock taken by the select, which lets the next waiting
            ' caller read the new value.
            tran.Commit()

            fechar_cn(cn)

            dtret.Rows(0)("mensagem") = ""
            dtret.Rows(0)("vf") = True
            dtret.Rows(0)("codigo") = wn_ultimanota

        Catch ex As Exception
            Try
                ' A rollback leaves loja.ultimanota unchanged, so the same number will be handed
                ' out again on the next call.
                tran.Rollback()
                fechar_cn(cn)
                dtret.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtret.Rows(0)("vf") = False
                dtret.Rows(0)("codigo") = 0
            Catch ex2 As Exception
                fechar_cn(cn)
                dtret.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtret.Rows(0)("vf") = False
                dtret.Rows(0)("codigo") = 0
            End Try
        End Try


        Return dtret
    End Function
    ''' <summary>
    ''' Lists received purchase notes in a date range, with supplier CNPJ and name, remittance note
    ''' data, ICMS values, and whether the note's XML is in repositorio_nfe.
    ''' </summary>
    Public Function nfeConsulta_notasrecebidas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_tipodata As Integer, ByVal wn_loja As Integer) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As DataTable = New DataTable("retorno")

        Dim where As String
        Dim o_order As String

        ' A wn_tipodata of 1 filters and sorts by the receipt date (data); any other value uses
        ' the note's emission date (emissaonf).
        If wn_tipodata = 1 Then
            where = "where pedcompra_recebecabec.data>=@pinicio and pedcompra_recebecabec.data<=@pfinal "
            o_order = "order by pedcompra_recebecabec.data,pedcompra_recebecabec.numeronf,pedcompra_recebecabec.serienf"
        Else
            where = "where pedcompra_recebecabec.emissaonf>=@pinicio and pedcompra_recebecabec.emissaonf<=@pfinal "
            o_order = "order by pedcompra_recebecabec.emissaonf,pedcompra_recebecabec.numeronf,pedcompra_recebecabec.serienf"
        End If

        ' A wn_loja of 0 means all stores. The filter and its parameter are added only for a
        ' nonzero store, so the SQL text and parameter list always match.
        If wn_loja <> 0 Then
            where = where & " and pedcompra_recebecabec.cod_loja=@pcod_loja "
        End If

        Dim cms As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms.Connection = cn
        ' Both joins are left joins, so a note without a supplier address or stored XML still
        ' appears, with codigo_repositorio 0 and temxml 'NÃO'. The GROUP BY lists every selected
        ' expression, so it acts as a DISTINCT, and rows the joins repeat with identical values
        ' appear only once.
        cms.CommandText = "select pedcompra_recebecabec.codigo, pedcompra_recebecabec.cod_loja, pedcompra_recebecabec.numeronf, pedcompra_recebecabec.serienf, fornecedor_endereco.cnpj, fornecedor_endereco.razao, pedcompra_recebecabec.chaveacessonfe, pedcompra_recebecabec.emissaonf, pedcompra_recebecabec.data, pedcompra_recebecabec.valornf,pedcompra_recebecabec.numeronfRemessa, pedcompra_recebecabec.serienfRemessa, pedcompra_recebecabec.chaveacessonfeRemessa, pedcompra_recebecabec.emissaonfRemessa,pedcompra_recebecabec.vicmsnota,pedcompra_recebecabec.vicmspedido,isnull(repositorio_nfe.codigo,0) as codigo_repositorio,case when isnull(repositorio_nfe.codigo,0) <> 0 then 'SIM' else 'NÃO' end as temxml from  pedcompra_recebecabec left join fornecedor_endereco on pedcompra_recebecabec.chavecnpjfornecedor=fornecedor_endereco.chave left join repositorio_nfe on pedcompra_recebecabec.chaveacessonfe=repositorio_nfe.chaveacessonfe " & where & "group by  pedcompra_recebecabec.codigo, pedcompra_recebecabec.cod_loja, pedcompra_recebecabec.numeronf, pedcompra_recebecabec.serienf, fornecedor_endereco.cnpj, fornecedor_endereco.razao, pedcompra_recebecabec.chaveacessonfe, pedcompra_recebecabec.emissaonf, pedcompra_recebecabec.data, pedcompra_recebecabec.valornf,pedcompra_recebecabec.numeronfRemessa, pedcompra_recebecabec.serienfRemessa, pedcompra_recebecabec.chaveacessonfeRemessa, pedcompra_recebecabec.emissaonfRemessa,pedcompra_recebecabec.vicmsnota,pedcompra_recebecabec.vicmspedido,repositorio_nfe.codigo,case when isnull(repositorio_nfe.codigo,0) <> 0 then 'SIM' else 'NÃO' end " & o_order
        cms.Parameters.Add("pinicio", SqlDbType.Date)
        cms.Parameters.Add("pfinal", SqlDbType.Date)
        If wn_loja <> 0 Then
            cms.Parameters.Add("pcod_loja", SqlDbType.Int)
        End If

        cms.Parameters("pinicio").Value = wd_inicio
        cms.Parameters("pfinal").Value = wd_final
        If wn_loja <> 0 Then
            cms.Parameters("pcod_loja").Value = wn_loja
        End If

        Dim da As SqlClient.SqlDataAdapter

        Try

            da = New SqlClient.SqlDataAdapter(cms)
            da.Fill(dt)

        Catch ex As Exception
            ' Dropping the columns is the failure signal; the caller receives a retorno table with
            ' no columns instead of an exception.
            dt.Columns.Clear()
        End Try


        Return dt
    End Function
    ''' <summary>
    ''' Lists SAT coupons from repositoriosat whose emission date falls in the range, optionally for
    ''' one store, each with its linked sale code when one exists.
    ''' </summary>
    Public Function nfeConsulta_satemitido(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer, ByVal wn_baixaxml As Boolean) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As DataTable = New DataTable("retorno")

        Dim where As String = "where dtemissao>=@pinicio and dtemissao<=@pfinal "
        Dim o_order As String = "order by dtemissao"
        Dim innersql As String = " left join venda_cabec on repositoriosat.cod_venda=venda_cabec.codigo "

        If wn_loja <> 0 Then
            where = where & " and repositoriosat.cod_loja=@pcod_loja "
        End If

        Dim cms As SqlClient.SqlCommand = New SqlClient.SqlCommand
        ' The timeout is raised to 600 seconds because this query can include the full XML of
        ' every coupon in the range.
        cms.CommandTimeout = 600
        cms.Connection = cn

        ' The select also returns tipo a second time as status, plus constant valorcupom 0 and
        ' obsvenda '' columns, so these fields exist in the result with neutral values.
        ' codigovenda is 0 when no venda_cabec row matches cod_venda.
        Dim csql As String = "repositoriosat.cnpjemissor,repositoriosat.nfcenumero,repositoriosat.nfceserie,tipo as status,repositoriosat.codigo,repositoriosat.cod_loja,repositoriosat.dtemissao,repositoriosat.valortotal,repositoriosat.tipo,repositoriosat.sat_chaveacesso,repositoriosat.sat_chaveacessocancela,repositoriosat.sat_extrato,repositoriosat.sat_nserie,repositoriosat.cod_venda,repositoriosat.valorcupomsat,isnull(venda_cabec.codigo,0) as codigovenda,cast(0 as decimal) as valorcupom,cast('' as varchar) as obsvenda"

        ' The XML table is joined only when wn_baixaxml is True. Coupons without a stored XML then
        ' get an empty xmlsat string instead of null.
        If wn_baixaxml Then
            csql = csql & ",isnull(xmlsat,'') as xmlsat"
            cms.CommandText = "select " & csql & " from repositoriosat left join repositoriosatxml on repositoriosat.codigo=repositoriosatxml.cod_cabec " & innersql & where & o_order
        Else
            cms.CommandText = "select " & csql & " from repositoriosat " & innersql & where & o_order
        End If

        cms.Parameters.Add("pinicio", SqlDbType.Date)
        cms.Parameters.Add("pfinal", SqlDbType.Date)
        If wn_loja <> 0 Then
            cms.Parameters.Add("pcod_loja", SqlDbType.Int)
        End If

        cms.Parameters("pinicio").Value = wd_inicio
        cms.Parameters("pfinal").Value = wd_final
        If wn_loja <> 0 Then
            cms.Parameters("pcod_loja").Value = wn_loja
        End If

        Dim da As SqlClient.SqlDataAdapter

        Try

            da = New SqlClient.SqlDataAdapter(cms)
            da.Fill(dt)

        Catch ex As Exception
            ' Any query failure, including the timeout, returns a table with no columns.
            dt.Columns.Clear()
        End Try

        Return dt
    End Function
    ''' <summary>
    ''' Loads the payment rows of one sale, identified by cod_origem, with their payment type and
    ''' group descriptions, ordered by group and then by type.
    ''' </summary>
    Public Function nfeConsulta_satFinanceiro(ByVal wn_registro As Integer, ByVal wn_codorigem As Integer, ByVal wc_tipo As String) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As DataTable = New DataTable("retorno")

        Dim tabela As String = ""

        ' A wc_tipo of "A" reads venda_financeiro and "C" reads venda_financeiroex. With any other
        ' value the table name stays empty, the generated SQL cannot run, and the catch returns a
        ' table with no columns.
        Select Case wc_tipo
            Case "A"
                tabela = "venda_financeiro"
            Case "C"
                tabela = "venda_financeiroex"
        End Select

        Dim cms As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms.Connection = cn
        ' Only rows with cod_tipo up to 3 are returned. The inner joins also drop any payment
        ' whose type or group row is missing.
        cms.CommandText = "select " & tabela & ".*,venda_pagtogrupo.descricao as grupo_descricao,venda_pagto.descricao as pagto_descricao from " & tabela & " inner join venda_pagto on " & tabela & ".cod_pagto=venda_pagto.codigo inner join venda_pagtogrupo on venda_pagto.cod_grupo=venda_pagtogrupo.codigo where cod_origem=@pcod_origem and cod_tipo<=3 order by venda_pagtogrupo.descricao,venda_pagto.descricao"
        cms.Parameters.Add("pcod_origem", SqlDbType.Int)

        cms.Parameters("pcod_origem").Value = wn_codorigem

        Dim da As SqlClient.SqlDataAdapter

        Try

            da = New SqlClient.SqlDataAdapter(cms)
            da.Fill(dt)

        Catch ex As Exception
            dt.Columns.Clear()
        End Try


        Return dt
    End Function
    ''' <summary>
    ''' Loads the items of one sale, identified by cod_venda, with brand, model, color and size
    ''' descriptions taken from the product chain.
    ''' </summary>
    Public Function nfeConsulta_satProdutos(ByVal wn_registro As Integer, ByVal wn_codvenda As Integer, ByVal wc_tipo As String) As DataTable
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As DataTable = New DataTable("retorno")

        Dim tabela As String = ""

        ' This uses the same "A" and "C" mapping as nfeConsulta_satFinanceiro, here to venda_item
        ' and venda_itemex. Any other value again ends in a table with no columns.
        Select Case wc_tipo
            Case "A"
                tabela = "venda_item"
            Case "C"
                tabela = "venda_itemex"
        End Select

        Dim cms As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms.Connection = cn
        ' All joins are inner joins through produto, tamanho, modelo_cor, modelo and marca. An
        ' item missing any link in that chain is left out of the result.
        cms.CommandText = "select " & _
                            tabela & ".*,marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao from " & _
                            tabela & " inner join produto on " & tabela & ".cod_produto=produto.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo where cod_venda=@pcod_venda"
        cms.Parameters.Add("pcod_venda", SqlDbType.Int)

        cms.Parameters("pcod_venda").Value = wn_codvenda

        Dim da As SqlClient.SqlDataAdapter

        Try

            da = New SqlClient.SqlDataAdapter(cms)
            da.Fill(dt)

        Catch ex As Exception
            dt.Columns.Clear()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Loads every note header issued by one emitter in an emission-date range into the cabec
    ''' table, ordered by note number. It also loads all their items into the itens table.
    ''' </summary>
    Public Function dsNFE_NotasEmitidasSped(ByVal wn_registro As Integer, ByVal wn_codemissor As Integer, ByVal wd_dtemissao1 As Date, wd_dtemissao2 As Date) As DataSet
        Dim cn As SqlClient.SqlConnection = New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        Dim dt As DataSet = New DataSet


        ' Both tables live in one DataSet, so callers can relate items to headers through
        ' cod_cabec and codigo.
        criar_tabela("cabec", dt)
        criar_tabela("itens", dt)

        Dim cms As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms.Connection = cn

        cms.CommandText = "select nfe_cabec.* from nfe_cabec where  nfe_cabec.cod_emissor=@pcod_emissor and nfe_cabec.dtemissao>=@pdtemissao1 and nfe_cabec.dtemissao<=@pdtemissao2 order by  nfe_cabec.nota"

        cms.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cms.Parameters.Add("pdtemissao1", SqlDbType.Date)
        cms.Parameters.Add("pdtemissao2", SqlDbType.Date)
        cms.Parameters("pcod_emissor").Value = wn_codemissor
        cms.Parameters("pdtemissao1").Value = wd_dtemissao1
        cms.Parameters("pdtemissao2").Value = wd_dtemissao2

        Dim cms2 As SqlClient.SqlCommand = New SqlClient.SqlCommand
        cms2.Connection = cn

        ' The subquery repeats the header filter exactly, so itens holds the items of precisely
        ' the headers returned in cabec.
        cms2.CommandText = "select * from nfe_itens where cod_cabec in (select codigo from nfe_cabec where nfe_cabec.cod_emissor=@pcod_emissor and nfe_cabec.dtemissao>=@pdtemissao1 and nfe_cabec.dtemissao<=@pdtemissao2)"

        ' Each command gets its own parameter objects, because a SqlParameter can belong to only
        ' one command's collection at a time.
        cms2.Parameters.Add("pcod_emissor", SqlDbType.Int)
        cms2.Parameters.Add("pdtemissao1", SqlDbType.Date)
        cms2.Parameters.Add("pdtemissao2", SqlDbType.Date)
        cms2.Parameters("pcod_emissor").Value = wn_codemissor
        cms2.Parameters("pdtemissao1").Value = wd_dtemissao1
        cms2.Parameters("pdtemissao2").Value = wd_dtemissao2

        Dim da As SqlClient.SqlDataAdapter

        Try

            da = New SqlClient.SqlDataAdapter(cms)
            da.Fill(dt.Tables("cabec"))

            da = New SqlClient.SqlDataAdapter(cms2)
            da.Fill(dt.Tables("itens"))

        Catch ex As Exception
            ' If either load fails, both tables are removed, so the caller never sees headers
            ' without their items.
            dt.Tables.Clear()
        End Try

        Return dt
    End Function

End Module
