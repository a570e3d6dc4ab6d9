' Saves and loads contract headers and their installment rows in the SQL Server database that
' string_conexao picks for wn_registro. frmCredGravarContrato inserts one cred_contrato row and
' reads back its identity. It then stores a number derived from that identity by
' codigocompleto_modulo11 and inserts every cred_parcela row, all inside one transaction. The
' outcome goes back in a single-row retornoDataTable holding mensagem, vf and codigo. The two
' loaders create named tables with criar_tabela and fill them one by one with SqlDataAdapter:
' frmCredCarregaContratoCompleto chains lookups off the loaded contract row, and
' frmCredCarregaContratosCliente runs independent queries keyed by client code; on any exception
' both return a DataSet with no tables.
Imports System.Data.SqlClient

Partial Module WebServiceLocal


    ''' <summary>
    ''' Callers read the outcome from the returned row: vf True and codigo set to the new
    ''' cred_contrato identity on commit, otherwise vf False, codigo 0 and a message. Only row 0 of
    ''' tbContrato is used. tbParcelas may be empty.
    ''' </summary>
    Function frmCredGravarContrato(ByVal wn_registro As Integer, ByVal tbContrato As DataTable, ByVal tbParcelas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single result row is created up front with failure defaults, so every return path
        ' hands back the same three columns.
        Dim ds As New dsRetornoWeb.retornoDataTable
        ds.Rows.Add()
        ds.Rows(0)("mensagem") = ""
        ds.Rows(0)("vf") = False
        ds.Rows(0)("codigo") = 0


        Dim cm_cab As New SqlCommand
        cm_cab.Connection = cn
        ' The trailing select cast(scope_identity() as int) makes ExecuteScalar return the
        ' identity generated by this insert in this scope, not one produced by another session or
        ' trigger.
        cm_cab.CommandText = "insert into cred_contrato (codcli,codloja,codplano,codstatus,codusuario,tipoacordo,dtemissao,hremissao,qtdparcelas,vlcompra,vlentrada,vlsaldo,vltac,vljuros,vltotal) values (@pcodcli,@pcodloja,@pcodplano,@pcodstatus,@pcodusuario,@ptipoacordo,@pdtemissao,@phremissao,@pqtdparcelas,@pvlcompra,@pvlentrada,@pvlsaldo,@pvltac,@pvljuros,@pvltotal); select cast(scope_identity() as int)"
        cm_cab.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_cab.Parameters.Add("pcodloja", SqlDbType.Int)
        cm_cab.Parameters.Add("pcodplano", SqlDbType.Int)
        cm_cab.Parameters.Add("pcodstatus", SqlDbType.Int)
        cm_cab.Parameters.Add("pcodusuario", SqlDbType.Int)
        cm_cab.Parameters.Add("ptipoacordo", SqlDbType.Int)
        cm_cab.Parameters.Add("pdtemissao", SqlDbType.Date)
        cm_cab.Parameters.Add("phremissao", SqlDbType.Time)
        cm_cab.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cm_cab.Parameters.Add("pvlcompra", SqlDbType.Decimal)
        cm_cab.Parameters.Add("pvlentrada", SqlDbType.Decimal)
        cm_cab.Parameters.Add("pvlsaldo", SqlDbType.Decimal)
        cm_cab.Parameters.Add("pvltac", SqlDbType.Decimal)
        cm_cab.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cm_cab.Parameters.Add("pvltotal", SqlDbType.Decimal)
        ' Values are copied from the first contract row by column name. This runs before any Try,
        ' so an empty tbContrato or a missing column raises an exception to the caller instead of
        ' producing a result row.
        With tbContrato.Rows(0)
            cm_cab.Parameters("pcodcli").Value = .Item("codcli")
            cm_cab.Parameters("pcodloja").Value = .Item("codloja")
            cm_cab.Parameters("pcodplano").Value = .Item("codplano")
            cm_cab.Parameters("pcodstatus").Value = .Item("codstatus")
            cm_cab.Parameters("pcodusuario").Value = .Item("codusuario")
            cm_cab.Parameters("ptipoacordo").Value = .Item("tipoacordo")
            cm_cab.Parameters("pdtemissao").Value = .Item("dtemissao")
            cm_cab.Parameters("phremissao").Value = .Item("hremissao")
            cm_cab.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
            cm_cab.Parameters("pvlcompra").Value = .Item("vlcompra")
            cm_cab.Parameters("pvlentrada").Value = .Item("vlentrada")
            cm_cab.Parameters("pvlsaldo").Value = .Item("vlsaldo")
            cm_cab.Parameters("pvltac").Value = .Item("vltac")
            cm_cab.Parameters("pvljuros").Value = .Item("vljuros")
            cm_cab.Parameters("pvltotal").Value = .Item("vltotal")
        End With

        ' One command object serves every installment: its parameters are declared once here and
        ' only their values are reassigned on each loop pass.
        Dim cm_itens As New SqlCommand
        cm_itens.Connection = cn
        cm_itens.CommandText = "insert into cred_parcela (codcontrato,tipoentrada,nparcela,descrparcela,dtvencimento,valor,dtpagamento,hrpagamento,vlmulta,vljuros,vldesconto,vlpago,codlojapagto,liberamulta,liberajuros,codstatus,ndoc) values (@pcodcontrato,@ptipoentrada,@pnparcela,@pdescrparcela,@pdtvencimento,@pvalor,@pdtpagamento,@phrpagamento,@pvlmulta,@pvljuros,@pvldesconto,@pvlpago,@pcodlojapagto,@pliberamulta,@pliberajuros,@pcodstatus,@pndoc)"
        cm_itens.Parameters.Add("pcodcontrato", SqlDbType.Int)
        cm_itens.Parameters.Add("ptipoentrada", SqlDbType.Int)
        cm_itens.Parameters.Add("pnparcela", SqlDbType.Int)
        cm_itens.Parameters.Add("pdescrparcela", SqlDbType.VarChar)
        cm_itens.Parameters.Add("pdtvencimento", SqlDbType.Date)
        cm_itens.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pdtpagamento", SqlDbType.Date)
        cm_itens.Parameters.Add("phrpagamento", SqlDbType.Time)
        cm_itens.Parameters.Add("pvlmulta", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pvljuros", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pvlpago", SqlDbType.Decimal)
        cm_itens.Parameters.Add("pcodlojapagto", SqlDbType.Int)
        cm_itens.Parameters.Add("pliberamulta", SqlDbType.Int)
        cm_itens.Parameters.Add("pliberajuros", SqlDbType.Int)
        cm_itens.Parameters.Add("pcodstatus", SqlDbType.Int)
        cm_itens.Parameters.Add("pndoc", SqlDbType.VarChar)


        ' The contract number is computed from the identity, so it can only be written after the
        ' header insert; this update runs in the same transaction.
        Dim cm_numero As New SqlCommand
        cm_numero.Connection = cn
        cm_numero.CommandText = "update cred_contrato set ncontrato=@pncontrato where codigo=@pcodigo"
        cm_numero.Parameters.Add("pncontrato", SqlDbType.VarChar)
        cm_numero.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim ncontrato As String = ""
        Dim tr As SqlTransaction

        ' Opening the connection and starting the transaction are guarded separately, so a
        ' connection failure returns a fixed message before tr has been assigned or used.
        Try
            abrir_cnSQL(cn)
            ' All three commands must be enlisted in tr. SqlClient refuses to execute a command on
            ' a connection with a pending local transaction unless the command's Transaction
            ' property is set.
            tr = cn.BeginTransaction
            cm_cab.Transaction = tr
            cm_itens.Transaction = tr
            cm_numero.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            ds.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            ds.Rows(0)("vf") = False
            ds.Rows(0)("codigo") = 0
            Return ds
        End Try

        Try
            ' Worked example: if the insert generates identity 57, ncontrato becomes
            ' codigocompleto_modulo11(57), row 57 gets that ncontrato, and every installment below
            ' is inserted with codcontrato 57.
            Dim codgerado As Integer = cm_cab.ExecuteScalar
            ncontrato = codigocompleto_modulo11(codgerado)
            cm_numero.Parameters("pncontrato").Value = ncontrato
            cm_numero.Parameters("pcodigo").Value = codgerado
            cm_numero.ExecuteNonQuery()
            Dim nx As Integer
            ' Installments are inserted in the row order of tbParcelas. With zero rows the loop is
            ' skipped and the contract commits without installments.
            For nx = 0 To tbParcelas.Rows.Count - 1
                With tbParcelas.Rows(nx)
                    cm_itens.Parameters("pcodcontrato").Value = codgerado
                    cm_itens.Parameters("ptipoentrada").Value = .Item("tipoentrada")
                    cm_itens.Parameters("pnparcela").Value = .Item("nparcela")
                    cm_itens.Parameters("pdescrparcela").Value = .Item("descrparcela")
                    cm_itens.Parameters("pdtvencimento").Value = .Item("dtvencimento")
                    cm_itens.Parameters("pvalor").Value = .Item("valor")
                    cm_itens.Parameters("pdtpagamento").Value = .Item("dtpagamento")
                    cm_itens.Parameters("phrpagamento").Value = .Item("hrpagamento")
                    cm_itens.Parameters("pvlmulta").Value = .Item("vlmulta")
                    cm_itens.Parameters("pvljuros").Value = .Item("vljuros")
                    cm_itens.Parameters("pvldesconto").Value = .Item("vldesconto")
                    cm_itens.Parameters("pvlpago").Value = .Item("vlpago")
                    cm_itens.Parameters("pcodlojapagto").Value = .Item("codlojapagto")
                    cm_itens.Parameters("pliberamulta").Value = .Item("liberamulta")
                    cm_itens.Parameters("pliberajuros").Value = .Item("liberajuros")
                    cm_itens.Parameters("pcodstatus").Value = .Item("codstatus")
                    cm_itens.Parameters("pndoc").Value = .Item("ndoc")
                    cm_itens.ExecuteNonQuery()
                End With
            Next
            ' The commit happens only after every installment insert succeeds. Any exception
            ' before it rolls back the header, the number update and the installments already
            ' inserted.
            tr.Commit()
            fechar_cn(cn)

            ds.Rows(0)("mensagem") = ""
            ds.Rows(0)("vf") = True
            ds.Rows(0)("codigo") = codgerado
        Catch ex As Exception
            ' Rollback can itself throw, for example after the connection drops. The nested Try
            ' still closes the connection and returns a generic communication message.
            Try
                tr.Rollback()
                fechar_cn(cn)
                ' The database error text goes through mensagem_erro_comum rather than straight
                ' into mensagem.
                ds.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                ds.Rows(0)("vf") = False
                ds.Rows(0)("codigo") = 0
            Catch exx As Exception
                fechar_cn(cn)
                ds.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                ds.Rows(0)("vf") = False
                ds.Rows(0)("codigo") = 0
            End Try
        End Try
        ' Assigning to the function name returns ds. Both the commit path and the rollback paths
        ' reach this line.
        frmCredGravarContrato = ds
    End Function


    ''' <summary>
    ''' Loads one contract by its codigo together with its installments, client, plan, store, the
    ''' shared lookup tables and the server date. A codigo with no contract row makes the first
    ''' Rows(0) access throw, and the caller gets the empty DataSet.
    ''' </summary>
    Function frmCredCarregaContratoCompleto(ByVal wn_registro As Integer, ByVal wn_contrato As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        ' Tables are created by name before filling, so each Fill targets a known table. Callers
        ' also find every table by name even when a query returns nothing.
        criar_tabela("cred_contrato", ds)
        criar_tabela("cred_parcela", ds)
        criar_tabela("clientes", ds)
        criar_tabela("cred_parametros", ds)
        criar_tabela("cred_planos", ds)
        criar_tabela("loja", ds)
        criar_tabela("datahoje", ds)
        criar_tabela("cred_faixajuros", ds)
        criar_tabela("cred_statusparcela", ds)
        criar_tabela("cred_acordo", ds)

        Dim cm_contrato As New SqlCommand
        cm_contrato.Connection = cn
        cm_contrato.CommandText = "select * from cred_contrato where codigo=@pcodigo"
        cm_contrato.Parameters.Add("pcodigo", SqlDbType.Int)
        cm_contrato.Parameters("pcodigo").Value = wn_contrato

        Dim cm_parcela As New SqlCommand
        cm_parcela.Connection = cn
        ' diasatraso, valorcorrigido and marcar are constant columns (0, 0 and True) placed before
        ' the stored columns. The query only gives them a slot and never calculates them. Rows
        ' come ordered by nparcela.
        cm_parcela.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cast(1 as bit) as marcar,* from cred_parcela where codcontrato=@pcodcontrato order by nparcela"
        cm_parcela.Parameters.Add("pcodcontrato", SqlDbType.Int)
        cm_parcela.Parameters("pcodcontrato").Value = wn_contrato

        Dim cm_cliente As New SqlCommand
        cm_cliente.Connection = cn
        cm_cliente.CommandText = "select * from clientes where codigo=@pcodigo"
        cm_cliente.Parameters.Add("pcodigo", SqlDbType.Int)


        Dim cm_parametros As New SqlCommand
        cm_parametros.Connection = cn
        cm_parametros.CommandText = "select * from cred_parametros"


        Dim cm_planos As New SqlCommand
        cm_planos.Connection = cn
        cm_planos.CommandText = "select * from cred_planos where codigo=@pcodigo"
        cm_planos.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_loja As New SqlCommand
        cm_loja.Connection = cn
        cm_loja.CommandText = "select * from loja where codigo=@pcodigo"
        cm_loja.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cm_faixa As New SqlCommand
        cm_faixa.Connection = cn
        cm_faixa.CommandText = "select * from cred_faixajuros order by inicio"

        Dim cm_statusparcela As New SqlCommand
        cm_statusparcela.Connection = cn
        cm_statusparcela.CommandText = "select * from cred_statusparcela"

        Dim cm_acordo As New SqlCommand
        cm_acordo.Connection = cn
        ' Returns each distinct ncontrato of the contracts that cred_acordo links to this contract
        ' through codcontratonovo. The group by removes duplicates when several cred_acordo rows
        ' point at the same old contract.
        cm_acordo.CommandText = "select cred_contrato.ncontrato from cred_acordo " +
                                "inner join cred_contrato on cred_acordo.codcontrato=cred_contrato.codigo " +
                                "where codcontratonovo=@pcodcontratonovo " +
                                "group by cred_contrato.ncontrato "
        cm_acordo.Parameters.Add("pcodcontratonovo", SqlDbType.Int)
        cm_acordo.Parameters("pcodcontratonovo").Value = wn_contrato

        Dim cm_hoje As New SqlCommand
        cm_hoje.Connection = cn
        ' The date comes from the database server's clock, not from the calling machine.
        cm_hoje.CommandText = "select getdate() as hoje"


        ' The connection is never opened explicitly. Each SqlDataAdapter.Fill opens the closed
        ' connection for its own query and closes it again.
        Try
            Dim da As SqlDataAdapter

            da = New SqlDataAdapter(cm_contrato)
            da.Fill(ds.Tables("cred_contrato"))

            da = New SqlDataAdapter(cm_parcela)
            da.Fill(ds.Tables("cred_parcela"))

            ' The client, plan and store keys come from the first contract row, so the contract
            ' must be filled before these three queries.
            cm_cliente.Parameters("pcodigo").Value = ds.Tables("cred_contrato").Rows(0)("codcli")
            da = New SqlDataAdapter(cm_cliente)
            da.Fill(ds.Tables("clientes"))

            da = New SqlDataAdapter(cm_parametros)
            da.Fill(ds.Tables("cred_parametros"))

            cm_planos.Parameters("pcodigo").Value = ds.Tables("cred_contrato").Rows(0)("codplano")
            da = New SqlDataAdapter(cm_planos)
            da.Fill(ds.Tables("cred_planos"))

            cm_loja.Parameters("pcodigo").Value = ds.Tables("cred_contrato").Rows(0)("codloja")
            da = New SqlDataAdapter(cm_loja)
            da.Fill(ds.Tables("loja"))

            ' When the store has lojaimpressaocontrato set, that store replaces the contract's own
            ' store in loja. Example: contract codloja 3 whose row has lojaimpressaocontrato 7
            ' returns store 7's row. A missing store row makes Rows(0) throw here.
            If Not IsDBNull(ds.Tables("loja").Rows(0)("lojaimpressaocontrato")) Then
                Dim codloja As Integer = ds.Tables("loja").Rows(0)("lojaimpressaocontrato")
                ' Clearing first keeps a single row in loja, the substitute store, instead of both
                ' stores.
                ds.Tables("loja").Rows.Clear()
                cm_loja.Parameters("pcodigo").Value = codloja
                da = New SqlDataAdapter(cm_loja)
                da.Fill(ds.Tables("loja"))
            End If

            da = New SqlDataAdapter(cm_faixa)
            da.Fill(ds.Tables("cred_faixajuros"))

            da = New SqlDataAdapter(cm_statusparcela)
            da.Fill(ds.Tables("cred_statusparcela"))

            da = New SqlDataAdapter(cm_acordo)
            da.Fill(ds.Tables("cred_acordo"))

            da = New SqlDataAdapter(cm_hoje)
            da.Fill(ds.Tables("datahoje"))

        Catch ex As Exception
            ' Any failure discards the exception and removes every table. Callers therefore see an
            ' empty DataSet rather than a half-filled one, and can detect failure by the table
            ' count.
            ds.Tables.Clear()
        End Try

        Return ds


    End Function


    ''' <summary>
    ''' Loads every contract of one client with all their installments, split into open and
    ''' liquidated sets. It also loads the lookup tables, the server date, the client's phones and
    ''' the cred_chamado records. No query depends on another's results.
    ''' </summary>
    Function frmCredCarregaContratosCliente(ByVal wn_registro As Integer, ByVal wn_codcli As Integer) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet
        criar_tabela("cred_contrato", ds)
        criar_tabela("cred_parcela", ds)
        criar_tabela("cred_parcelaaberto", ds)
        criar_tabela("cred_parcelaliquidado", ds)
        criar_tabela("cred_parametros", ds)
        criar_tabela("cred_planos", ds)
        criar_tabela("cred_planosacordo", ds)
        criar_tabela("loja", ds)
        criar_tabela("datahoje", ds)
        criar_tabela("cred_faixajuros", ds)
        criar_tabela("cred_status", ds)
        criar_tabela("cred_statusparcela", ds)
        criar_tabela("status_geral", ds)
        criar_tabela("clientes", ds)
        criar_tabela("clientes_fones", ds)
        criar_tabela("cred_chamado", ds)

        Dim cm_contratos As New SqlCommand
        cm_contratos.Connection = cn
        ' The inner join with usuario drops any contract whose codusuario has no matching usuario
        ' row. nome_usuario carries that user's descricao.
        cm_contratos.CommandText = "select cred_contrato.*,usuario.descricao as nome_usuario from cred_contrato inner join usuario on cred_contrato.codusuario=usuario.codigo where codcli=@pcodcli order by codigo"
        cm_contratos.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_contratos.Parameters("pcodcli").Value = wn_codcli

        Dim cm_parcelas_c As New SqlCommand
        cm_parcelas_c.Connection = cn
        ' cred_parcela receives every installment of the client's contracts regardless of contract
        ' status. The next two queries split those same installments by the contract's codstatus.
        cm_parcelas_c.CommandText = "select cred_parcela.* from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_parcelas_c.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_parcelas_c.Parameters("pcodcli").Value = wn_codcli

        Dim cm_parcelas As New SqlCommand
        cm_parcelas.Connection = cn
        ' Open set: the contract's codstatus is at most 2. The liquidated query below takes 3 and
        ' above, so a contract with codstatus 2 lands here and one with 3 lands there. A null
        ' codstatus matches neither. The zero diasatraso and valorcorrigido columns are
        ' placeholders, as in the single-contract load.
        cm_parcelas.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cred_parcela.*,cred_contrato.ncontrato,cred_contrato.dtemissao from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.codstatus<=2 order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_parcelas.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_parcelas.Parameters("pcodcli").Value = wn_codcli

        Dim cm_parcelas_l As New SqlCommand
        cm_parcelas_l.Connection = cn
        cm_parcelas_l.CommandText = "select cast(0 as int) as diasatraso,cast(0 as decimal) as valorcorrigido,cred_parcela.*,cred_contrato.ncontrato,cred_contrato.dtemissao from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_contrato.codcli=@pcodcli and cred_contrato.codstatus>=3 order by cred_contrato.codigo,cred_parcela.nparcela"
        cm_parcelas_l.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_parcelas_l.Parameters("pcodcli").Value = wn_codcli


        Dim cm_parametros As New SqlCommand
        cm_parametros.Connection = cn
        cm_parametros.CommandText = "select * from cred_parametros"

        Dim cm_planos As New SqlCommand
        cm_planos.Connection = cn
        ' Only codigo and descricao are loaded for plans, plan agreements and stores, unlike the
        ' single-contract load, which reads full rows.
        cm_planos.CommandText = "select codigo,descricao from cred_planos"


        Dim cm_planosacordo As New SqlCommand
        cm_planosacordo.Connection = cn
        cm_planosacordo.CommandText = "select codigo,descricao from cred_planosacordo"


        Dim cm_loja As New SqlCommand
        cm_loja.Connection = cn
        cm_loja.CommandText = "select codigo,fantasia,deposito from loja"


        Dim cm_faixa As New SqlCommand
        cm_faixa.Connection = cn
        cm_faixa.CommandText = "select * from cred_faixajuros order by inicio"

        Dim cm_status As New SqlCommand
        cm_status.Connection = cn
        cm_status.CommandText = "select * from cred_status"

        Dim cm_statusparcela As New SqlCommand
        cm_statusparcela.Connection = cn
        cm_statusparcela.CommandText = "select * from cred_statusparcela"

        Dim cm_generico As New SqlCommand
        cm_generico.Connection = cn
        cm_generico.CommandText = "select * from status_geral"


        Dim cm_hoje As New SqlCommand
        cm_hoje.Connection = cn
        cm_hoje.CommandText = "select getdate() as hoje"

        Dim cm_foneclientes As New SqlCommand
        cm_foneclientes.Connection = cn
        ' ISNULL turns missing phone values into empty strings. The clientes table in this result
        ' holds only these three columns, not the full client record.
        cm_foneclientes.CommandText = "select ISNULL(fonecelular,'') as fonecelular,ISNULL(foneres,'') as foneres,ISNULL(fonecom,'') as fonecom from clientes where codigo=@pcodcli"
        cm_foneclientes.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_foneclientes.Parameters("pcodcli").Value = wn_codcli

        Dim cm_fones As New SqlCommand
        cm_fones.Connection = cn
        ' The inner join with a_fone drops phone rows whose codtipofone has no match. Each row's
        ' type is reported as that a_fone descricao.
        cm_fones.CommandText = "select a_fone.descricao as tipo,clientes_fones.fone,clientes_fones.obs from clientes_fones inner join a_fone on clientes_fones.codtipofone=a_fone.codigo where codcli=@pcodcli"
        cm_fones.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_fones.Parameters("pcodcli").Value = wn_codcli

        Dim cm_chamado As New SqlCommand
        cm_chamado.Connection = cn
        ' Newest records come first: by datacadastro, then datacontato, then codigo, all
        ' descending.
        cm_chamado.CommandText = "select * from cred_chamado where cred_chamado.codcli=@pcodcli order by datacadastro desc,datacontato desc,cred_chamado.codigo desc"
        cm_chamado.Parameters.Add("pcodcli", SqlDbType.Int)
        cm_chamado.Parameters("pcodcli").Value = wn_codcli

        Try
            Dim da As SqlDataAdapter

            da = New SqlDataAdapter(cm_contratos)
            da.Fill(ds.Tables("cred_contrato"))

            da = New SqlDataAdapter(cm_parcelas_c)
            da.Fill(ds.Tables("cred_parcela"))

            da = New SqlDataAdapter(cm_parcelas)
            da.Fill(ds.Tables("cred_parcelaaberto"))

            da = New SqlDataAdapter(cm_parcelas_l)
            da.Fill(ds.Tables("cred_parcelaliquidado"))

            da = New SqlDataAdapter(cm_parametros)
            da.Fill(ds.Tables("cred_parametros"))

            da = New SqlDataAdapter(cm_planos)
            da.Fill(ds.Tables("cred_planos"))

            da = New SqlDataAdapter(cm_planosacordo)
            da.Fill(ds.Tables("cred_planosacordo"))

            da = New SqlDataAdapter(cm_loja)
            da.Fill(ds.Tables("loja"))

            da = New SqlDataAdapter(cm_faixa)
            da.Fill(ds.Tables("cred_faixajuros"))

            da = New SqlDataAdapter(cm_status)
            da.Fill(ds.Tables("cred_status"))

            da = New SqlDataAdapter(cm_statusparcela)
            da.Fill(ds.Tables("cred_statusparcela"))

            da = New SqlDataAdapter(cm_generico)
            da.Fill(ds.Tables("status_geral"))

            da = New SqlDataAdapter(cm_hoje)
            da.Fill(ds.Tables("datahoje"))

            da = New SqlDataAdapter(cm_foneclientes)
            da.Fill(ds.Tables("clientes"))

            da = New SqlDataAdapter(cm_fones)
            da.Fill(ds.Tables("clientes_fones"))

            da = New SqlDataAdapter(cm_chamado)
            da.Fill(ds.Tables("cred_chamado"))


        Catch ex As Exception
            ' As in the single-contract load, any failed query leaves the caller a DataSet with no
            ' tables, and the exception text is not returned.
            ds.Tables.Clear()
        End Try

        Return ds


    End Function

End Module
