' Routines over SQL Server for imported files of transactions and their instalments (co_arquivo,
' co_transacao, co_parcelas) and the sales records they are matched against. Each function opens
' its own connection, built from the wn_registro number it receives. One function saves a file
' header with its transactions and instalments in a single database transaction and returns the
' new file key. Another lists the stores present in a saved file, and another loads everything
' needed to reconcile one store of one file into a DataSet. The last writes matching results back
' onto sales rows; the writing functions report through a one-row retorno table and roll back on
' error, while the reading ones return an emptied result instead of raising.
Imports System.Data.SqlClient
Imports LordaNor.Rotinas


Partial Module WebServiceLocal

    ''' <summary>
    ''' Inserts the file header, then each transaction, then that transaction's instalments, all
    ''' inside one SqlTransaction, so either the whole file is stored or none of it is; instalments
    ''' are tied to transactions through the caller's codigo values.
    ''' </summary>
    Public Function frmConciliacao_Gravar_Arquivo(wn_registro As Integer, wn_loja As Integer, tbArquivo As DataTable, tbTransacao As DataTable, tbParcelas As DataTable) As DataTable
        '***********************************************
        ' Função que grava arquivo de CO_PROCESSAMENTO *
        '***********************************************
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The single result row is preset to failure values, so every return path yields exactly
        ' one row carrying mensagem, vf and codigo.
        Dim dtb As New dsRetornoWeb.retornoDataTable
        dtb.Rows.Add()
        dtb.Rows(0)("mensagem") = ""
        dtb.Rows(0)("vf") = False
        dtb.Rows(0)("codigo") = 0
        ' x and p index transactions and instalments; rn keeps the new co_arquivo key for the
        ' whole call, and rnt is overwritten with the new co_transacao key on each transaction.
        Dim x, p, rn, rnt As Integer
        '
        ' GRAVA O ARQUIVO
        Dim cmG1 As New SqlCommand
        cmG1.Connection = cn
        ' scope_identity returns the identity created by this batch's own insert, not one created
        ' by a trigger on another table; the cast to int makes ExecuteScalar hand back an Integer
        ' rather than a decimal.
        cmG1.CommandText = "insert into co_arquivo (nome,cod_usuario,cod_tipo,cod_adm,cod_status,cod_loja,dtleitura,dtarquivo,dtinicio,dtfinal,qtd,qtdconciliado,vlliquido,vlconciliado) values (@pnome,@pcod_usuario,@pcod_tipo,@pcod_adm,@pcod_status,@pcod_loja,@pdtleitura,@pdtarquivo,@pdtinicio,@pdtfinal,@pqtd,@pqtdconciliado,@pvlliquido,@pvlconciliado);select cast(scope_identity() as int)"
        cmG1.Parameters.Add("pnome", SqlDbType.VarChar)
        cmG1.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmG1.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmG1.Parameters.Add("pcod_adm", SqlDbType.Int)
        cmG1.Parameters.Add("pcod_status", SqlDbType.Int)
        cmG1.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmG1.Parameters.Add("pdtleitura", SqlDbType.SmallDateTime)
        cmG1.Parameters.Add("pdtarquivo", SqlDbType.SmallDateTime)
        cmG1.Parameters.Add("pdtinicio", SqlDbType.SmallDateTime)
        cmG1.Parameters.Add("pdtfinal", SqlDbType.SmallDateTime)
        cmG1.Parameters.Add("pqtd", SqlDbType.Int)
        cmG1.Parameters.Add("pqtdconciliado", SqlDbType.Int)
        cmG1.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmG1.Parameters.Add("pvlconciliado", SqlDbType.Decimal)
        Dim cmG2, cmG3 As SqlCommand
        Dim tran1 As SqlTransaction
        ' Only the first row of tbArquivo is read and extra rows are ignored; an empty table
        ' throws here, outside any Try, so the exception reaches the caller before a connection is
        ' opened.
        With tbArquivo.Rows(0)
            cmG1.Parameters("pnome").Value = .Item("nome")
            cmG1.Parameters("pcod_usuario").Value = .Item("cod_usuario")
            cmG1.Parameters("pcod_tipo").Value = .Item("cod_tipo")
            cmG1.Parameters("pcod_adm").Value = .Item("cod_adm")
            cmG1.Parameters("pcod_status").Value = .Item("cod_status")
            ' A store of 0 means no store and is written as NULL. IIf evaluates both arms, which
            ' is harmless here because both are plain values.
            cmG1.Parameters("pcod_loja").Value = IIf(wn_loja = 0, DBNull.Value, wn_loja)
            cmG1.Parameters("pdtleitura").Value = .Item("dtleitura")
            cmG1.Parameters("pdtarquivo").Value = .Item("dtarquivo")
            cmG1.Parameters("pdtinicio").Value = .Item("dtinicio")
            cmG1.Parameters("pdtfinal").Value = .Item("dtfinal")
            cmG1.Parameters("pqtd").Value = .Item("qtd")
            cmG1.Parameters("pqtdconciliado").Value = .Item("qtdconciliado")
            cmG1.Parameters("pvlliquido").Value = .Item("vlliquido")
            cmG1.Parameters("pvlconciliado").Value = .Item("vlconciliado")
        End With
        ' GRAVA AS TRANSACOES
        cmG2 = New SqlCommand
        cmG2.Connection = cn
        cmG2.CommandText = "insert into co_transacao (cod_arquivo,cod_loja,cod_bandeira,cod_status,dtemissao,dc,ncartao,nsu,tipoTEF,qtdparcelas,vltransacao,taxa,vltaxa,vlliquido,codigoauxiliar) values (@pcod_arquivo,@pcod_loja,@pcod_bandeira,@pcod_status,@pdtemissao,@pdc,@pncartao,@pnsu,@ptipoTEF,@pqtdparcelas,@pvltransacao,@ptaxa,@pvltaxa,@pvlliquido,@pcodigoauxiliar);select cast(scope_identity() as int)"
        ' Parameters are declared once and only their values change per row, so the same command
        ' is executed for every transaction.
        cmG2.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        cmG2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmG2.Parameters.Add("pcod_bandeira", SqlDbType.Int)
        cmG2.Parameters.Add("pcod_status", SqlDbType.Int)
        cmG2.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cmG2.Parameters.Add("pdc", SqlDbType.VarChar)
        cmG2.Parameters.Add("pncartao", SqlDbType.VarChar)
        cmG2.Parameters.Add("pnsu", SqlDbType.VarChar)
        cmG2.Parameters.Add("ptipoTEF", SqlDbType.VarChar)
        cmG2.Parameters.Add("pqtdparcelas", SqlDbType.Int)
        cmG2.Parameters.Add("pvltransacao", SqlDbType.Decimal)
        cmG2.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmG2.Parameters.Add("pvltaxa", SqlDbType.Decimal)
        cmG2.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmG2.Parameters.Add("pcodigoauxiliar", SqlDbType.VarChar)
        '
        ' GRAVANDO AS PARCELAS
        cmG3 = New SqlCommand
        cmG3.Connection = cn
        ' No identity is selected here because nothing later refers to the instalment keys, so the
        ' command is run with ExecuteNonQuery.
        cmG3.CommandText = "insert into co_parcelas (cod_transacao,nparcela,plano,vlbruto,taxa,vltaxa,vlliquido,dtvencimento) values (@pcod_transacao,@pnparcela,@pplano,@pvlbruto,@ptaxa,@pvltaxa,@pvlliquido,@pdtvencimento)"
        cmG3.Parameters.Add("pcod_transacao", SqlDbType.Int)
        cmG3.Parameters.Add("pnparcela", SqlDbType.Int)
        cmG3.Parameters.Add("pplano", SqlDbType.Int)
        cmG3.Parameters.Add("pvlbruto", SqlDbType.Decimal)
        cmG3.Parameters.Add("ptaxa", SqlDbType.Decimal)
        cmG3.Parameters.Add("pvltaxa", SqlDbType.Decimal)
        cmG3.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmG3.Parameters.Add("pdtvencimento", SqlDbType.SmallDateTime)

        ' Opening and BeginTransaction sit in their own Try so a connection failure returns its
        ' own message and no rollback is tried on a transaction that never began.
        Try
            abrir_cnSQL(cn)
            ' INICIO DA TRANSACAO
            tran1 = cn.BeginTransaction()
            ' All three commands must be enlisted: SqlClient refuses to execute a command on a
            ' connection with a pending local transaction unless its Transaction property is set.
            cmG1.Transaction = tran1
            cmG2.Transaction = tran1
            cmG3.Transaction = tran1
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtb.Rows(0)("vf") = False
            dtb.Rows(0)("codigo") = 0
            Return dtb
        End Try

        Try
            ' The insert returns the key of the file row it just created.
            rn = cmG1.ExecuteScalar
            ' GRAVAR AS TRANSACOES
            ' An empty tbTransacao commits just the file row.
            For x = 0 To tbTransacao.Rows.Count - 1
                With tbTransacao.Rows(x)
                    cmG2.Parameters("pcod_arquivo").Value = rn
                    cmG2.Parameters("pcod_loja").Value = .Item("cod_loja")
                    cmG2.Parameters("pcod_bandeira").Value = .Item("cod_bandeira")
                    cmG2.Parameters("pcod_status").Value = .Item("cod_status")
                    cmG2.Parameters("pdtemissao").Value = .Item("dtemissao")
                    cmG2.Parameters("pdc").Value = .Item("dc")
                    cmG2.Parameters("pncartao").Value = .Item("ncartao")
                    cmG2.Parameters("pnsu").Value = .Item("nsu")
                    cmG2.Parameters("ptipoTEF").Value = .Item("tipoTEF")
                    cmG2.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
                    cmG2.Parameters("pvltransacao").Value = .Item("vltransacao")
                    cmG2.Parameters("ptaxa").Value = .Item("taxa")
                    cmG2.Parameters("pvltaxa").Value = .Item("vltaxa")
                    cmG2.Parameters("pvlliquido").Value = .Item("vlliquido")
                    cmG2.Parameters("pcodigoauxiliar").Value = .Item("codigoauxiliar")
                    ' The insert returns the key of the transaction row just inserted. Its
                    ' parcels below are saved under this key, not under the incoming
                    ' codigo.
                    rnt = cmG2.ExecuteScalar
                    '
                    'GRAVAR AS PARCELAS
                    For p = 0 To tbParcelas.Rows.Count - 1
                        ' Every transaction scans all of tbParcelas, so the work grows with
                        ' transactions times instalments. Example: an incoming transaction with
                        ' codigo 3 whose insert returns 812 has every instalment row with
                        ' cod_transacao 3 written under 812; instalment rows that match no
                        ' transaction codigo are never inserted. The comparison is late-bound
                        ' between Object values.
                        If .Item("codigo") = tbParcelas.Rows(p)("cod_transacao") Then
                            cmG3.Parameters("pcod_transacao").Value = rnt
                            cmG3.Parameters("pnparcela").Value = tbParcelas.Rows(p)("nparcela")
                            cmG3.Parameters("pplano").Value = tbParcelas.Rows(p)("plano")
                            cmG3.Parameters("pvlbruto").Value = tbParcelas.Rows(p)("vlbruto")
                            cmG3.Parameters("ptaxa").Value = tbParcelas.Rows(p)("taxa")
                            cmG3.Parameters("pvltaxa").Value = tbParcelas.Rows(p)("vltaxa")
                            cmG3.Parameters("pvlliquido").Value = tbParcelas.Rows(p)("vlliquido")
                            cmG3.Parameters("pdtvencimento").Value = tbParcelas.Rows(p)("dtvencimento")
                            cmG3.ExecuteNonQuery()
                        End If
                    Next

                End With
            Next
            '
            tran1.Commit()
            Rotinas.fechar_cn(cn)
            dtb.Rows(0)("mensagem") = ""
            dtb.Rows(0)("vf") = True
            ' codigo returns the new co_arquivo key, the value the other functions here take as
            ' wn_codarquivo.
            dtb.Rows(0)("codigo") = rn
        Catch ex As Exception
            ' If the rollback itself throws, the connection is closed and only the generic
            ' communication message is returned.
            Try
                tran1.Rollback()
                Rotinas.fechar_cn(cn)
                ' The rollback also removes the file row, so codigo goes back to 0; the text shown
                ' comes from mensagem_erro_comum applied to the exception message.
                dtb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtb.Rows(0)("vf") = False
                dtb.Rows(0)("codigo") = 0
            Catch exc As Exception
                Rotinas.fechar_cn(cn)
                dtb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtb.Rows(0)("vf") = False
                dtb.Rows(0)("codigo") = 0
            End Try
        End Try
        Return dtb

    End Function

    ''' <summary>
    ''' Returns the stores that have at least one transaction in the given file, ordered by
    ''' fantasia. There is no explicit open because SqlDataAdapter.Fill opens a closed connection
    ''' and closes it again afterwards.
    ''' </summary>
    Public Function frmConciliacao_lojas(wn_registro As Integer, wn_codarquivo As Integer) As DataTable
        '**************************************************************************
        ' Função que retorna as lojas que pertencem ao arquivo com conciliacao     *
        '**************************************************************************
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dt As New DataTable("retorno")
        Dim da As SqlDataAdapter
        ' separar todos os arquivos
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select codigo,fantasia,siglaloja,razao from loja where codigo in (select cod_loja from co_transacao where cod_arquivo=@pcod_arquivo) order by fantasia"
        cm.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        cm.Parameters("pcod_arquivo").Value = wn_codarquivo
        Try
            da = New SqlDataAdapter(cm)
            da.Fill(dt)
        Catch ex As Exception
            ' On failure the columns are removed, so callers see a table with no columns instead
            ' of an exception; a file with no transactions still yields the columns with zero
            ' rows.
            dt.Columns.Clear()
        End Try
        Return dt

    End Function

    ''' <summary>
    ''' Loads one DataSet holding the file's transactions and instalments for one store, the
    ''' complete lookup tables, and that store's sales and sale instalments for one administrator
    ''' and date range. Each Fill opens and closes the connection by itself and no transaction spans
    ''' them, so the tables are read at slightly different moments.
    ''' </summary>
    Public Function frmConciliacao_carregaconciliacao(wn_registro As Integer, wn_codarquivo As Integer, wn_codloja As Integer, wd_inicio As Date, wd_final As Date, wn_codadm As Integer) As DataSet
        '************************************************************************
        ' Função que carrega todos os dados para conciliação de 1 arquivo      *
        '************************************************************************
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        ' The fills below address the tables by these names, so each name given here must match
        ' the one used with ds.Tables.
        criar_tabela("co_transacao", ds)
        criar_tabela("co_parcelas", ds)
        criar_tabela("co_bandeira", ds)
        criar_tabela("co_tolerancia", ds)
        criar_tabela("co_statustransacao", ds)
        criar_tabela("venda_financeiro", ds)
        criar_tabela("venda_parcelas", ds)
        criar_tabela("venda_pagto", ds)
        Dim da As SqlDataAdapter

        ' Carrega CO_TRANSACAO referente a carga
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        ' Ordered by codigo, which follows insertion order of the identity, so transactions come
        ' back in the order frmConciliacao_Gravar_Arquivo wrote them.
        cm1.CommandText = "select * from co_transacao where cod_arquivo=@pcod_arquivo and cod_loja=@pcod_loja order by codigo"
        cm1.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        cm1.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm1.Parameters("pcod_arquivo").Value = wn_codarquivo
        cm1.Parameters("pcod_loja").Value = wn_codloja

        ' Carrega CO_PARCELAS referente a carga
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        ' Filtered through the join on the same file and store as cm1, so every instalment loaded
        ' belongs to a transaction loaded by cm1.
        cm2.CommandText = "select co_parcelas.* from co_parcelas inner join co_transacao on co_parcelas.cod_transacao=co_transacao.codigo where cod_arquivo=@pcod_arquivo and cod_loja=@pcod_loja"
        cm2.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        cm2.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm2.Parameters("pcod_arquivo").Value = wn_codarquivo
        cm2.Parameters("pcod_loja").Value = wn_codloja

        ' Carrega CO_STATUSTRANSACAO
        Dim cm3 As New SqlCommand
        cm3.Connection = cn
        cm3.CommandText = "select * from co_statustransacao"

        ' Carrega CO_BANDEIRA
        Dim cm4 As New SqlCommand
        cm4.Connection = cn
        cm4.CommandText = "select * from co_bandeira"

        ' Carrega CO_TOLERANCIA
        Dim cm5 As New SqlCommand
        cm5.Connection = cn
        cm5.CommandText = "select * from co_tolerancia"

        ' Carrega VENDA_FINANCEIRO referente a data inicial e final e loja e banco pelo status de carga
        Dim cm6 As New SqlCommand
        cm6.Connection = cn
        ' dc comes back as an empty string on every row. A sale qualifies when active, inside the
        ' date range, for this store and administrator, and either still at reconciliation status
        ' 1 or already tied to this file, so reloading a file shows the sales it matched before.
        ' pedido is filled from venda_cabec only when cod_tipo is 3 or less; other rows get NULL.
        cm6.CommandText = "select cast('' as varchar) as dc,venda_financeiro.*,venda_pagto.cod_grupo,venda_pagto.cod_bandeiraconcilia,venda_cabec.pedido from venda_financeiro inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo left join venda_cabec on (venda_financeiro.cod_origem=venda_cabec.codigo and venda_financeiro.cod_tipo<=3) where venda_financeiro.data>=@pinicio and venda_financeiro.data<=@pfinal and venda_financeiro.cod_loja=@pcod_loja and venda_pagto.cod_adm=@pcod_adm and controleativo=1 and (cod_statusconcilia=1 or cod_arquivo=@pcod_arquivo) order by venda_financeiro.codigo"
        cm6.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
        cm6.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
        cm6.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm6.Parameters.Add("pcod_adm", SqlDbType.Int)
        cm6.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        ' SmallDateTime keeps minutes only and has a limited range; a date outside that range
        ' makes the load fail, which empties the whole DataSet. Both ends of the range are
        ' inclusive.
        cm6.Parameters("pinicio").Value = wd_inicio
        cm6.Parameters("pfinal").Value = wd_final
        cm6.Parameters("pcod_loja").Value = wn_codloja
        cm6.Parameters("pcod_adm").Value = wn_codadm
        cm6.Parameters("pcod_arquivo").Value = wn_codarquivo

        '
        ' Carrega VENDA_PARCELAS referente a data inicial e final e loja e banco sem status de carga
        Dim cm7 As New SqlCommand
        cm7.Connection = cn
        ' Unlike cm6 there is no status or file filter, so this can return instalments of sales
        ' that cm6 left out.
        cm7.CommandText = "select venda_parcelas.* from venda_parcelas inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo inner join venda_pagto on venda_financeiro.cod_pagto=venda_pagto.codigo where venda_financeiro.data>=@pinicio and venda_financeiro.data<=@pfinal and venda_financeiro.cod_loja=@pcod_loja and venda_pagto.cod_adm=@pcod_adm and controleativo=1 order by venda_financeiro.codigo"
        cm7.Parameters.Add("pinicio", SqlDbType.SmallDateTime)
        cm7.Parameters.Add("pfinal", SqlDbType.SmallDateTime)
        cm7.Parameters.Add("pcod_loja", SqlDbType.Int)
        cm7.Parameters.Add("pcod_adm", SqlDbType.Int)
        cm7.Parameters("pinicio").Value = wd_inicio
        cm7.Parameters("pfinal").Value = wd_final
        cm7.Parameters("pcod_loja").Value = wn_codloja
        cm7.Parameters("pcod_adm").Value = wn_codadm

        'Carrega VENDA_PAGTO
        Dim cm8 As New SqlCommand
        cm8.Connection = cn
        ' Only codigo and descricao are read, so the venda_pagto table holds just those two
        ' columns.
        cm8.CommandText = "select codigo,descricao from venda_pagto"

        Try
            ' CO_TRANSACAO
            da = New SqlDataAdapter(cm1)
            da.Fill(ds.Tables("co_transacao"))

            ' CO_PARCELAS
            da = New SqlDataAdapter(cm2)
            da.Fill(ds.Tables("co_parcelas"))

            ' CO_STATUSTRANSACAO
            da = New SqlDataAdapter(cm3)
            da.Fill(ds.Tables("co_statustransacao"))

            ' CO_BANDEIRA
            da = New SqlDataAdapter(cm4)
            da.Fill(ds.Tables("co_bandeira"))

            ' CO_TOLERANCIA
            da = New SqlDataAdapter(cm5)
            da.Fill(ds.Tables("co_tolerancia"))

            ' VENDA_FINANCEIRO
            da = New SqlDataAdapter(cm6)
            da.Fill(ds.Tables("venda_financeiro"))

            ' VENDA_PARCELAS
            da = New SqlDataAdapter(cm7)
            da.Fill(ds.Tables("venda_parcelas"))

            ' VENDA_PAGTO
            da = New SqlDataAdapter(cm8)
            da.Fill(ds.Tables("venda_pagto"))
        Catch ex As Exception
            ' Any failing query clears every table, so the caller gets an empty DataSet rather
            ' than a partly filled one.
            ds.Tables.Clear()
        End Try


        Return ds

    End Function

    ''' <summary>
    ''' For each row of tbLista, updates the venda_financeiro row with that codigo and copies the
    ''' same nsu onto every venda_parcelas row of that sale, all inside one transaction. Only
    ''' mensagem and vf are set in the result; codigo is left as created.
    ''' </summary>
    Public Function frmConciliacao_relacionar_registros(wn_registro As Integer, tbLista As DataTable) As DataTable
        '***********************************************************
        ' Função que atualiza os registros de duplicidade como ok   *
        '***********************************************************
        '
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim dtb As New dsRetornoWeb.retornoDataTable
        dtb.Rows.Add()
        dtb.Rows(0)("mensagem") = ""
        dtb.Rows(0)("vf") = False
        Dim x As Integer
        ' RABAIXAR OS COFIGOS
        Dim cm1 As New SqlCommand
        cm1.Connection = cn
        cm1.CommandText = "update venda_financeiro set cod_concilia=@pcod_concilia,cod_statusconcilia=@pcod_statusconcilia,nsu=@pnsu,cod_arquivo=@pcod_arquivo where codigo=@pcodigo"
        cm1.Parameters.Add("pcod_concilia", SqlDbType.Int)
        cm1.Parameters.Add("pcod_statusconcilia", SqlDbType.Int)
        cm1.Parameters.Add("pnsu", SqlDbType.VarChar)
        cm1.Parameters.Add("pcod_arquivo", SqlDbType.Int)
        cm1.Parameters.Add("pcodigo", SqlDbType.Int)

        ' RABAIXAR PARCELAS
        Dim cm2 As New SqlCommand
        cm2.Connection = cn
        cm2.CommandText = "update venda_parcelas set NSU=@pnsu where cod_financeiro = @pcod_financeiro"
        cm2.Parameters.Add("pnsu", SqlDbType.VarChar)
        cm2.Parameters.Add("pcod_financeiro", SqlDbType.Int)

        Dim tran1 As SqlTransaction
        ' As in the file save, the open is separated from the updates so a connection failure
        ' returns without attempting a rollback.
        Try
            abrir_cnSQL(cn)
            ' INICIO DA TRANSACAO
            tran1 = cn.BeginTransaction()
            cm1.Transaction = tran1
            cm2.Transaction = tran1
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            dtb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtb.Rows(0)("vf") = False
            Return dtb
        End Try

        Try
            ' An empty tbLista commits a transaction with no changes and returns vf True.
            For x = 0 To tbLista.Rows.Count - 1
                With tbLista.Rows(x)
                    ' ATUALIZAR CODIGOS
                    cm1.Parameters("pcod_concilia").Value = .Item("cod_concilia")
                    cm1.Parameters("pcod_statusconcilia").Value = .Item("cod_statusconcilia")
                    cm1.Parameters("pnsu").Value = .Item("nsu")
                    cm1.Parameters("pcod_arquivo").Value = .Item("cod_arquivo")
                    ' A codigo that matches no sale updates zero rows and is not treated as an
                    ' error.
                    cm1.Parameters("pcodigo").Value = .Item("codigo")
                    cm1.ExecuteNonQuery()
                    ' ATUALIZAR PARCELAS
                    cm2.Parameters("pnsu").Value = .Item("nsu")
                    cm2.Parameters("pcod_financeiro").Value = .Item("codigo")
                    ' Matches by cod_financeiro, so all instalments of the sale receive the nsu; a
                    ' sale without instalments affects zero rows.
                    cm2.ExecuteNonQuery()
                End With
            Next
            '
            tran1.Commit()
            Rotinas.fechar_cn(cn)
            dtb.Rows(0)("mensagem") = ""
            dtb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' A failure on any row undoes the updates already made for earlier rows.
                tran1.Rollback()
                Rotinas.fechar_cn(cn)
                dtb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                dtb.Rows(0)("vf") = False
            Catch exc As Exception
                Rotinas.fechar_cn(cn)
                dtb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtb.Rows(0)("vf") = False
            End Try
        End Try
        Return dtb
    End Function

End Module
