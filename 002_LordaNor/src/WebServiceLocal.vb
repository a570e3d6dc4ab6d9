Imports System.Data.SqlClient

Partial Module WebServiceLocal

    ''' <summary>
    ''' Applies schema and seed-data migrations to the database chosen by wc_registro, picking
    ''' blocks by wn_versaosql, then writes wc_versaoexe to parametros.versaoservidor. Everything
    ''' runs in one transaction, so the returned row has vf True only when every statement and the
    ''' version update committed together; otherwise it has vf False and a message.
    ''' </summary>
    Public Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String) As DataTable
        Dim cn As New SqlConnection
        ' CInt runs outside any Try, so a non-numeric wc_registro throws to the caller instead of
        ' producing a retorno row.
        cn.ConnectionString = string_conexao(CInt(wc_registro))

        ' The result table carries exactly one row. It starts as failure (vf False, empty
        ' mensagem) and is switched to success only after the commit.
        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False

        Dim cmdUpdateParametros As New SqlCommand
        cmdUpdateParametros.Connection = cn
        ' There is no WHERE clause, so every row of parametros gets the new version string. It is
        ' executed last, after the migration blocks, so the version moves forward only together
        ' with the changes it describes.
        cmdUpdateParametros.CommandText = "update parametros set versaoservidor=@pversao"
        cmdUpdateParametros.Parameters.Add("pversao", SqlDbType.VarChar)
        cmdUpdateParametros.Parameters("pversao").Value = wc_versaoexe

        Dim cmd As New SqlCommand
        cmd.Connection = cn
        Dim TRN As SqlTransaction
        ' Opening the connection and beginning the transaction sit in their own Try. A connection
        ' failure therefore returns the fixed message without attempting a rollback on a
        ' transaction that never started.
        Try
            Call abrir_cnSQL(cn)
            TRN = cn.BeginTransaction
            ' Both commands must be enlisted, because executing a command whose connection has a
            ' pending local transaction throws when the command's Transaction property is not set.
            cmdUpdateParametros.Transaction = TRN
            cmd.Transaction = TRN

        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try

            ' The blocks are cumulative, not exclusive: a database at 915 runs this block and the
            ' 930 block, one at 925 runs only the second, and above 930 only the version update
            ' runs. Most statements here are unguarded ALTER, CREATE or INSERT, so rerunning a
            ' block on a database that already has these objects fails and rolls back everything.
            ' The threshold is what keeps each block from running twice.
            If wn_versaosql <= 920 Then


                ' Each column add is followed by an UPDATE of all rows. SQL Server adds a nullable
                ' column with a DEFAULT, and without WITH VALUES, as NULL in existing rows; the
                ' default only applies to later inserts. The statements run separately because a
                ' batch cannot reference a column it adds in the same compiled batch.
                cmd.CommandText = "alter table nfe_cfop add exibir_IBSCBS bit default 1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set exibir_IBSCBS = 1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add exibir_CSTReforma bit default 1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set exibir_CSTReforma = 1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add aliquotaIBS decimal(5,2) default 0.1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set aliquotaIBS = 0.1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add aliquotaCBS decimal(5,2) default 0.9"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set aliquotaCBS = 0.9"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add IBSCBS_CST varchar(3) default '000'"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set IBSCBS_CST = '000'"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add IBSCBS_ClassTrib varchar(6) default '000001'"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set IBSCBS_ClassTrib = '000001'"
                cmd.ExecuteNonQuery()

                ' These must run after the blanket updates above, which would otherwise overwrite
                ' them. The four codigo values get exibir_IBSCBS 0, CST '410' and class '410002'
                ' instead of the 1, '000' and '000001' set on every other row.
                cmd.CommandText = "update nfe_cfop set exibir_IBSCBS=0,IBSCBS_CST='410',IBSCBS_ClassTrib='410002' where codigo = 5152"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set exibir_IBSCBS=0,IBSCBS_CST='410',IBSCBS_ClassTrib='410002' where codigo = 5409"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set exibir_IBSCBS=0,IBSCBS_CST='410',IBSCBS_ClassTrib='410002' where codigo = 5905"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set exibir_IBSCBS=0,IBSCBS_CST='410',IBSCBS_ClassTrib='410002' where codigo = 5906"
                cmd.ExecuteNonQuery()

                ' This lookup table is created and filled before nfe_cabeclinks, whose cod_tipo
                ' foreign key references it. Codes 1, 4, 5 and 6 are the ones the copy step below
                ' inserts.
                cmd.CommandText = "create table nfe_cabecxmltipo (codigo int primary key,descricao varchar(20))"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (1,'EMISSÃO')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (2,'CANCELAMENTO')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (3,'INUTILIZAÇÃO')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (4,'CARTA DE CORREÇÃO')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (5,'EMISSÃO PDF')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabecxmltipo (codigo,descricao) values (6,'CCE PDF')"
                cmd.ExecuteNonQuery()

                ' Each link row gets its own identity key and points back to nfe_cabec. cceseq
                ' defaults to 0 for rows inserted without it, such as the types 1 and 5 copies
                ' below.
                cmd.CommandText = "create table nfe_cabeclinks (codigo int identity(1,1) primary key,data smalldatetime,cod_cabec int references nfe_cabec(codigo),cod_tipo  int references nfe_cabecxmltipo(codigo),link varchar(400) default '',cceseq int default 0)"
                cmd.ExecuteNonQuery()
                ' Links held as columns on nfe_cabec are copied into one row per non-empty link:
                ' linkxml as type 1 and linkpdf as type 5, dated dtemissao; cce_xml as type 4 and
                ' cce_pdf as type 6, dated cce_data with cce_seq. A header with all four filled
                ' yields four link rows. Empty strings are skipped, and NULL also fails the <> ''
                ' test and is skipped.
                cmd.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link) select dtemissao,codigo,1,linkxml from nfe_cabec where linkxml<>''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link) select dtemissao,codigo,5,linkpdf from nfe_cabec where linkpdf<>''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link,cceseq) select cce_data,codigo,4,cce_xml,cce_seq from nfe_cabec where cce_xml<>''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into nfe_cabeclinks (data,cod_cabec,cod_tipo,link,cceseq) select cce_data,codigo,6,cce_pdf,cce_seq from nfe_cabec where cce_pdf<>''"
                cmd.ExecuteNonQuery()

                ' This table is created after nfe_cabeclinks because cod_link references it.
                cmd.CommandText = "create table nfe_cabecxml (codigo int identity(1,1) primary key,cod_cabec int references nfe_cabec(codigo),cod_link int references nfe_cabeclinks(codigo),cod_tipo int references nfe_cabecxmltipo(codigo),xmlsat varchar(max) Default '')"
                cmd.ExecuteNonQuery()


                ' The default 1 applies to headers inserted later, while the UPDATE sets 0 on
                ' every header that existed before the migration, so the two groups can be told
                ' apart by this flag.
                cmd.CommandText = "alter table nfe_cabec add novopadrao bit default 1"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cabec set novopadrao=0"
                cmd.ExecuteNonQuery()

                ' The drop runs inside the transaction, so a later failure in this method restores
                ' the table on rollback.
                cmd.CommandText = "drop table nfe_linksxmlprov"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "insert into acesso_principal (codigo,descricao) values (450415,'NOTA FISCAL - NF-e EMITIDAS')"
                cmd.ExecuteNonQuery()

                ' Three parallel columns with the prefixes N_, S_ and Sub_ are added together. All
                ' three ALTERs come before the UPDATEs, following the same add-then-fill order as
                ' above.
                cmd.CommandText = "alter table nfe_cfop add N_cBenef varchar(15) default ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add S_cBenef varchar(15) default ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add Sub_cBenef varchar(15) default ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set N_cBenef = ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set S_cBenef = ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set Sub_cBenef = ''"
                cmd.ExecuteNonQuery()


                cmd.CommandText = "alter table nfe_cfop add N_excluirbasePisCofins bit default 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add S_excluirbasePisCofins bit default 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table nfe_cfop add Sub_excluirbasePisCofins bit default 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set N_excluirbasePisCofins = 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set S_excluirbasePisCofins = 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cfop set Sub_excluirbasePisCofins = 0"
                cmd.ExecuteNonQuery()


                ' Unlike most statements in this block, this ALTER is guarded by an
                ' INFORMATION_SCHEMA check and is skipped when the column already exists. The
                ' following UPDATE still resets naofazerpicking to 0 on every row in either case.
                cmd.CommandText = "IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = 'mp_canal' AND COLUMN_NAME = 'naofazerpicking') BEGIN alter table mp_canal add naofazerpicking bit default 0 END"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update mp_canal set naofazerpicking=0"
                cmd.ExecuteNonQuery()


            End If

            ' This block runs for any database at 930 or lower, including one that has just gone
            ' through the block above in this same transaction.
            If wn_versaosql <= 930 Then
                cmd.CommandText = "IF NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = 'mp_parametros' AND COLUMN_NAME = 'cancelamentofullautomatico') BEGIN alter table mp_parametros add cancelamentofullautomatico bit default 0 END"
                cmd.ExecuteNonQuery()
                ' This runs whether or not the guarded ALTER added the column, so an existing
                ' cancelamentofullautomatico column is also reset to 0.
                cmd.CommandText = "update mp_parametros set cancelamentofullautomatico=0"
                cmd.ExecuteNonQuery()
                ' The column has no default, so only rows present now get 30. Rows inserted later
                ' stay NULL unless the insert supplies a value.
                cmd.CommandText = "alter table mp_parametros add diasbuscacancelamentofull int"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update mp_parametros set diasbuscacancelamentofull=30"
                cmd.ExecuteNonQuery()
                ' The codigo value is fixed; this row uses operacao 'E', while the code 7 row
                ' added below uses 'S'.
                cmd.CommandText = "insert into estoquecctipofull (codigo,descricao,operacao) values (6,'CANCELAMENTO AUTOMÁTICO','E')"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "alter table napp_parametros add enviartotal bit default 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update napp_parametros set enviartotal=0"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "alter table nfe_cabec add d_fone varchar(15) default ''"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update nfe_cabec set d_fone=''"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "insert into estoquecctipofull (codigo,descricao,operacao) values (7,'RETIRADA DO FULL','S')"
                cmd.ExecuteNonQuery()

                ' The table is created without constraints. The four foreign keys are added
                ' afterwards by name, so each constraint name can be paired with a mensagem_erro
                ' row below.
                cmd.CommandText = "create table retiradafull (codigo int identity(1,1) primary key,dtemissao date,dtsaida date,cod_usuario int,cod_contafull int,cod_lojaentrada int,cod_status int,qtde_total int)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "alter table retiradafull add constraint NVRI_RETIRADAFULL_UEMISSAO_RE_NVRF FOREIGN KEY (cod_usuario) references usuario(codigo)"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table retiradafull add constraint NVRI_RETIRADAFULL_CONTAFULL_RE_NVRF FOREIGN KEY (cod_contafull) references mp_contafull(codigo)"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table retiradafull add constraint NVRI_RETIRADAFULL_LOJA_RE_NVRF FOREIGN KEY (cod_lojaentrada) references loja(codigo)"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table retiradafull add constraint NVRI_RETIRADAFULL_CODSTATUS_RE_NVRF FOREIGN KEY (cod_status) references transferenciafull_status(codigo)"
                cmd.ExecuteNonQuery()

                ' Each restricao value is its constraint name without the NVRI_ prefix and the
                ' _NVRF suffix; for example, NVRI_RETIRADAFULL_UEMISSAO_RE_NVRF pairs with
                ' RETIRADAFULL_UEMISSAO_RE. Keep both in step when renaming a constraint.
                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_UEMISSAO_RE','USUÁRIO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_CONTAFULL_RE','CONTA NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO UTILIZADA EM RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_LOJA_RE','LOJA NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO UTILIZADA EM RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_CODSTATUS_RE','STATUS NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()

                ' The item table references retiradafull, so it is created after the header table,
                ' and its foreign keys are added once both exist.
                cmd.CommandText = "create table retiradafull_item (codigo int identity(1,1) primary key,cod_retirada int,cod_produto int,qtde int)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "alter table retiradafull_item add constraint NVRI_RETIRADAFULLITEM_CABEC_RE_NVRF FOREIGN KEY (cod_retirada) references retiradafull(codigo)"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "alter table retiradafull_item add constraint NVRI_RETIRADAFULLITEM_PRODUTO_RE_NVRF FOREIGN KEY (cod_produto) references produto(codigo)"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULLITEM_CABEC_RE','RETIRADA NÃO PODE SER EXCLUÍDA, UTILIZADA EM ITEM DE RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULLITEM_PRODUTO_RE','PRODUTO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM ITEM DE RETIRADA FULFILLMENT.')"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "insert into acesso_principal (codigo,descricao) values (570547,'MARKETPLACE - AVANÇADO - FULFILLMENT - RETIRADA FULFILLMENT')"
                cmd.ExecuteNonQuery()

                cmd.CommandText = "insert into estoquecctipo (codigo,descricao,operacao) values (25,'ENTRADA FULL->LOJA','E')"
                cmd.ExecuteNonQuery()
            End If

            ' The version update is the last write before Commit, so a failure anywhere above
            ' leaves versaoservidor unchanged.
            cmdUpdateParametros.ExecuteNonQuery()
            TRN.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            ' The rollback is itself wrapped. If the connection dropped or the transaction is
            ' already gone, Rollback throws, and the inner Catch returns the generic communication
            ' message instead of the one built from ex.
            Try
                TRN.Rollback()
                Call fechar_cn(cn)
                ' The text comes from mensagem_erro_comum, which receives the register number, the
                ' original exception text and True.
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(CInt(wc_registro), ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        Return tbRetorno
    End Function

    ''' <summary>
    ''' Looks up the user named wc_usuario and the computer named wc_maquina, then loads the user's
    ''' access rows. It returns a DataSet whose first table, retorno, holds one summary row. When
    ''' the connection opened, three more tables follow with the access rows, in the order
    ''' acesso_usuario_principal, acesso_usuario_opcao, acesso_personalizado.
    ''' </summary>
    Public Function frmPrincipal_validar_usuario_acesso(ByVal wn_registro As Integer, ByVal wc_usuario As String, ByVal wc_maquina As String) As DataSet
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("vf", GetType(Boolean))
        tbRetorno.Columns.Add("mensagem", GetType(String))
        tbRetorno.Columns.Add("codigo", GetType(Integer))
        tbRetorno.Columns.Add("senhacripto", GetType(String))
        tbRetorno.Columns.Add("ativo", GetType(Boolean))
        tbRetorno.Columns.Add("codtipo", GetType(Integer))
        tbRetorno.Columns.Add("descricaotipo", GetType(String))
        tbRetorno.Columns.Add("seriemaquina", GetType(String))
        tbRetorno.Columns.Add("autorizado", GetType(Boolean))
        tbRetorno.Columns.Add("codloja", GetType(Integer))

        ' These three tables get their columns from the adapter fills. When a fill is skipped or
        ' fails first, the table is returned with no columns and no rows.
        Dim tbUsuarioPrincipal As New DataTable("acesso_usuario_principal")
        Dim tbUsuarioOpcao As New DataTable("acesso_usuario_opcao")
        Dim tbUsuarioPersonalizado As New DataTable("acesso_personalizado")
        ' The defaults stand for "not found". If no user matches, codigo stays 0, codtipo 0 and
        ' ativo False; if no computer matches, seriemaquina stays '' and autorizado False. codloja
        ' starts as DBNull, so an absent user and a NULL store read the same way.
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("senhacripto") = ""
        tbRetorno.Rows(0)("ativo") = False
        tbRetorno.Rows(0)("codtipo") = 0
        tbRetorno.Rows(0)("descricaotipo") = ""
        tbRetorno.Rows(0)("seriemaquina") = ""
        tbRetorno.Rows(0)("autorizado") = False
        tbRetorno.Rows(0)("codloja") = DBNull.Value

        Dim cmdValidaUsuario As New SqlCommand
        cmdValidaUsuario.Connection = cn
        cmdValidaUsuario.CommandText = "Select usuario.codigo,usuario.senha,usuario.ativo,usuario.cod_tipo,usuario_tipo.descricao,usuario.cod_loja from usuario inner join usuario_tipo On usuario.cod_tipo=usuario_tipo.codigo where usuario.descricao=@pdescricao"
        cmdValidaUsuario.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdValidaUsuario.Parameters("pdescricao").Value = wc_usuario

        Dim cmdValidaMaquina As New SqlCommand
        cmdValidaMaquina.Connection = cn
        cmdValidaMaquina.CommandText = "Select serie,autorizado from computadores where nome=@pnome"
        cmdValidaMaquina.Parameters.Add("pnome", SqlDbType.VarChar)
        cmdValidaMaquina.Parameters("pnome").Value = wc_maquina

        Dim cmdUsuarioPrincipal As New SqlCommand
        cmdUsuarioPrincipal.Connection = cn
        cmdUsuarioPrincipal.CommandText = "Select cod_principal from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cmdUsuarioPrincipal.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmdUsuarioOpcao As New SqlCommand
        cmdUsuarioOpcao.Connection = cn
        cmdUsuarioOpcao.CommandText = "Select cod_opcao from acesso_usuario_opcao where cod_usuario=@pcod_usuario"
        cmdUsuarioOpcao.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmdUsuarioPersonalizado As New SqlCommand
        cmdUsuarioPersonalizado.Connection = cn
        cmdUsuarioPersonalizado.CommandText = "select cod_acessoprincipal,acesso_personalizado_usuario.restrito from acesso_personalizado_usuario inner join acesso_personalizado on acesso_personalizado_usuario.cod_menu=acesso_personalizado.codigo inner join acesso_personalizado_item on acesso_personalizado_item.cod_menu=acesso_personalizado.codigo where acesso_personalizado_usuario.cod_usuario=@pcod_usuario order by acesso_personalizado_item.cod_ordem"
        cmdUsuarioPersonalizado.Parameters.Add("pcod_usuario", SqlDbType.Int)


        Dim readerUsuario As SqlDataReader, readerMaquina As SqlDataReader, da As SqlDataAdapter
        Dim trn As SqlTransaction
        Try
            Call abrir_cnSQL(cn)
            ' The transaction wraps only reads; the Commit below just ends it.
            trn = cn.BeginTransaction
            cmdValidaUsuario.Transaction = trn
            cmdValidaMaquina.Transaction = trn
            cmdUsuarioPrincipal.Transaction = trn
            cmdUsuarioOpcao.Transaction = trn
            cmdUsuarioPersonalizado.Transaction = trn
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            ds.Tables.Add(tbRetorno)
            Return ds
        End Try
        Try
            readerUsuario = cmdValidaUsuario.ExecuteReader
            ' Only the first matching row is read; if several users share a description, the
            ' others are ignored. GetString and GetBoolean throw on NULL columns, which sends
            ' control to the Catch with vf False. codloja uses GetValue, so a NULL store comes
            ' through as DBNull.
            If readerUsuario.Read Then
                tbRetorno.Rows(0)("codigo") = readerUsuario.GetInt32(0)
                tbRetorno.Rows(0)("senhacripto") = readerUsuario.GetString(1)
                tbRetorno.Rows(0)("ativo") = readerUsuario.GetBoolean(2)
                tbRetorno.Rows(0)("codtipo") = readerUsuario.GetInt32(3)
                tbRetorno.Rows(0)("descricaotipo") = readerUsuario.GetString(4)
                tbRetorno.Rows(0)("codloja") = readerUsuario.GetValue(5)
            End If
            ' Each reader must be closed before the next command executes on this connection,
            ' since a SqlConnection allows one open reader at a time unless MARS is enabled.
            readerUsuario.Close()

            readerMaquina = cmdValidaMaquina.ExecuteReader
            If readerMaquina.Read Then
                tbRetorno.Rows(0)("seriemaquina") = readerMaquina.GetString(0)
                tbRetorno.Rows(0)("autorizado") = readerMaquina.GetBoolean(1)
            End If
            readerMaquina.Close()

            ' A user whose codtipo is 1 skips the principal and option lookups, so those two
            ' tables come back empty. An unknown user has codtipo 0, which is not 1, so the
            ' lookups still run, with codigo 0.
            If tbRetorno.Rows(0)("codtipo") <> 1 Then

                ' codigo comes from the row filled above, so these queries depend on the user read
                ' having run first.
                cmdUsuarioPrincipal.Parameters("pcod_usuario").Value = tbRetorno.Rows(0)("codigo")
                da = New SqlDataAdapter(cmdUsuarioPrincipal)
                da.Fill(tbUsuarioPrincipal)

                cmdUsuarioOpcao.Parameters("pcod_usuario").Value = tbRetorno.Rows(0)("codigo")
                da = New SqlDataAdapter(cmdUsuarioOpcao)
                da.Fill(tbUsuarioOpcao)

            End If

            ' This query runs for every user type. It returns one row per item of each
            ' personalized menu assigned to the user, ordered by
            ' acesso_personalizado_item.cod_ordem.
            cmdUsuarioPersonalizado.Parameters("pcod_usuario").Value = tbRetorno.Rows(0)("codigo")
            da = New SqlDataAdapter(cmdUsuarioPersonalizado)
            da.Fill(tbUsuarioPersonalizado)


            trn.Commit()
            Call fechar_cn(cn)
            ' vf True here means the queries ran, not that the user exists, is active or the
            ' machine is authorized; the caller has to check codigo, ativo and autorizado.
            tbRetorno.Rows(0)("vf") = True

        Catch ex As Exception
            Try
                trn.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
            End Try
        End Try
        ' The tables are added in this fixed order on both success and query failure. Only the
        ' connection-failure path returns retorno alone.
        ds.Tables.Add(tbRetorno)
        ds.Tables.Add(tbUsuarioPrincipal)
        ds.Tables.Add(tbUsuarioOpcao)
        ds.Tables.Add(tbUsuarioPersonalizado)
        Return ds
    End Function

    ''' <summary>
    ''' Saves a personalized menu. A wn_codigo of 0 creates a new acesso_personalizado row, and any
    ''' other value updates that row's description. In both cases the menu's items are then replaced
    ''' by the rows of tbOpcoes, which needs the columns codigo and ordem. On commit it returns the
    ''' menu codigo with vf True; on any failure it returns codigo 0 with vf False.
    ''' </summary>
    Public Function frmMenuPersonalizado_Salvar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tbRetorno As New dsRetornoWeb.retornoDataTable
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0

        Dim cmdInsert As New SqlCommand
        cmdInsert.Connection = cn
        ' scope_identity returns the identity generated by this insert in this scope, unaffected
        ' by triggers that insert into other tables. The cast makes ExecuteScalar return an
        ' Integer for CInt.
        cmdInsert.CommandText = "insert into acesso_personalizado (descricao) values (@pdescricao); select cast(scope_identity() as int)"
        cmdInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdInsert.Parameters("pdescricao").Value = wc_descricao

        Dim cmdUpdate As New SqlCommand
        cmdUpdate.Connection = cn
        cmdUpdate.CommandText = "update acesso_personalizado Set descricao=@pdescricao where codigo=@pcodigo"
        cmdUpdate.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdate.Parameters("pdescricao").Value = wc_descricao
        cmdUpdate.Parameters("pcodigo").Value = wn_codigo


        Dim cmdInsertItem As New SqlCommand
        cmdInsertItem.Connection = cn
        cmdInsertItem.CommandText = "insert into acesso_personalizado_item (cod_menu,cod_acessoprincipal,cod_ordem) values (@pcod_menu,@pcod_acessoprincipal,@pcod_ordem)"
        cmdInsertItem.Parameters.Add("pcod_menu", SqlDbType.Int)
        cmdInsertItem.Parameters.Add("pcod_acessoprincipal", SqlDbType.Int)
        cmdInsertItem.Parameters.Add("pcod_ordem", SqlDbType.Int)

        Dim cmdDeleteItem As New SqlCommand
        cmdDeleteItem.Connection = cn
        cmdDeleteItem.CommandText = "delete from acesso_personalizado_item where cod_menu=@pcod_menu"
        cmdDeleteItem.Parameters.Add("pcod_menu", SqlDbType.Int)
        ' This is bound to the incoming wn_codigo, the menu being edited, and the command runs
        ' only when that value is nonzero.
        cmdDeleteItem.Parameters("pcod_menu").Value = wn_codigo

        Dim TRN As SqlTransaction
        Dim n As Integer
        Try
            Call abrir_cnSQL(cn)
            TRN = cn.BeginTransaction
            cmdInsert.Transaction = TRN
            cmdUpdate.Transaction = TRN
            cmdInsertItem.Transaction = TRN
            cmdDeleteItem.Transaction = TRN
        Catch ex As Exception
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try
        Try
            If wn_codigo = 0 Then
                ' wn_codigo is ByVal, so replacing it with the new identity only affects this
                ' call. From here on it is the cod_menu for the item inserts and the codigo
                ' returned.
                wn_codigo = CInt(cmdInsert.ExecuteScalar)
            Else
                cmdUpdate.ExecuteNonQuery()
                ' Existing items are deleted rather than compared. For example, editing menu 7
                ' with three option rows updates the description, removes all of menu 7's items
                ' and inserts three new ones, so items absent from tbOpcoes disappear.
                cmdDeleteItem.ExecuteNonQuery()
            End If

            ' Rows are inserted in table order, with ordem taken as given, and an empty tbOpcoes
            ' leaves the menu with no items. A missing column or a failing insert stops the loop,
            ' and the rollback also undoes the header insert or update.
            For n = 0 To tbOpcoes.Rows.Count - 1
                With tbOpcoes.Rows(n)
                    cmdInsertItem.Parameters("pcod_menu").Value = wn_codigo
                    cmdInsertItem.Parameters("pcod_acessoprincipal").Value = .Item("codigo")
                    cmdInsertItem.Parameters("pcod_ordem").Value = .Item("ordem")
                    cmdInsertItem.ExecuteNonQuery()
                End With
            Next

            TRN.Commit()
            Call fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            ' The codigo is returned so that a caller that sent 0 learns the new menu's key.
            tbRetorno.Rows(0)("codigo") = wn_codigo
        Catch ex As Exception
            Try
                TRN.Rollback()
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                Call fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            End Try
        End Try
        Return tbRetorno
    End Function


End Module
