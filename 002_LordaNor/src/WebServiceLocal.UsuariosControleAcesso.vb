' Saves user access data to a SQL Server database chosen by the registration number: user status
' flags and web-store link, main-menu and option permissions, copying permissions from one user to
' another, and sales representatives with their passwords and brands. Every function has the same
' shape: build the connection and parameterized commands, open the connection and start one
' transaction, bind each command to it, run the writes, then commit or roll back. Each returns a
' one-row retornoDataTable whose "vf" column becomes True only after a successful commit and whose
' "mensagem" column carries the error text otherwise. Nothing is kept between calls; each function
' opens and closes its own connection.
Imports LordaNor.dsRetornoWeb
Imports LordaNor.ClassWSL
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.Common
Imports System.Security.Claims
Imports LordaNor.ClassFreteExpresso

Partial Module WebServiceLocal

    ''' <summary>
    ''' Updates the user's status flags, optionally links a web store, and for each row of tbLojas
    ''' records a 'U' entry in usuario_atualiza and increments that store's comunica counter, all
    ''' inside one transaction. tbLojas must have a "codigo" column; an empty table skips the loop,
    ''' so only the user row changes.
    ''' </summary>
    Public Function frmUsuarioStatus_Gravar_U(wn_registro As Integer, wl_status As Boolean, wl_statusloja As Boolean, wl_statusweb As Boolean, wl_webrestrita As Boolean, wn_codigousuario As Integer, wl_statuswebloja As Boolean, wn_codlojaweb As Integer, tbLojas As DataTable) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        ' The connection string comes from string_conexao for wn_registro; every function in this
        ' module selects its database the same way.
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        ' The single result row is created with vf False before anything runs, so every exit,
        ' including the early return on a failed connection, hands back exactly one row.
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'salvar o usuario
        Dim cmUsuario As New SqlCommand
        cmUsuario.Connection = cn
        ' cod_lojaweb is set to null on every call and is set again only by cmUsuario2 when
        ' wn_codlojaweb is nonzero, so passing 0 leaves the user with no web store linked.
        cmUsuario.CommandText = "update usuario set ativo=@pativo,ativoloja=@pativoloja,ativoweb=@pativoweb,webrestrita=@pwebrestrita,ativowebloja=@pativowebloja,cod_lojaweb=null where codigo=@pcodigo"
        cmUsuario.Parameters.Add("pativo", SqlDbType.Bit)
        cmUsuario.Parameters.Add("pativoloja", SqlDbType.Bit)
        cmUsuario.Parameters.Add("pativoweb", SqlDbType.Bit)
        cmUsuario.Parameters.Add("pwebrestrita", SqlDbType.Bit)
        cmUsuario.Parameters.Add("pativowebloja", SqlDbType.Bit)
        cmUsuario.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUsuario.Parameters("pativo").Value = wl_status
        cmUsuario.Parameters("pativoloja").Value = wl_statusloja
        cmUsuario.Parameters("pativoweb").Value = wl_statusweb
        cmUsuario.Parameters("pwebrestrita").Value = wl_webrestrita
        cmUsuario.Parameters("pativowebloja").Value = wl_statuswebloja
        cmUsuario.Parameters("pcodigo").Value = wn_codigousuario

        Dim cmUsuario2 As New SqlCommand
        cmUsuario2.Connection = cn
        cmUsuario2.CommandText = "update usuario set cod_lojaweb=@pcod_lojaweb where codigo=@pcodigo"
        cmUsuario2.Parameters.Add("pcod_lojaweb", SqlDbType.Int)
        cmUsuario2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmUsuario2.Parameters("pcod_lojaweb").Value = wn_codlojaweb
        cmUsuario2.Parameters("pcodigo").Value = wn_codigousuario

        'replica usuario atualiza
        Dim cm_usuario_atualiza As New SqlCommand
        cm_usuario_atualiza.Connection = cn
        ' Only the operation code is fixed; the store and user parameters are filled inside the
        ' loop, so this one command object is reused for every store row.
        cm_usuario_atualiza.CommandText = "insert into usuario_atualiza (loja,cod_usuario,operacao) values (@ploja,@pcod_usuario,'U')"
        cm_usuario_atualiza.Parameters.Add("ploja", SqlDbType.Int)
        cm_usuario_atualiza.Parameters.Add("pcod_usuario", SqlDbType.Int)

        'inserir comunicado
        Dim cmInsertComunicado As New SqlCommand
        cmInsertComunicado.Connection = cn
        ' The counter is incremented, not assigned, so each call adds one per listed store.
        ' Example: a store with comunica 5 ends at 6 after one call, or 7 if it appears twice in
        ' tbLojas.
        cmInsertComunicado.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmInsertComunicado.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim xcont As Integer
        Dim tr As SqlTransaction

        'abrir conexao
        Try
            ' Opening the connection and starting the transaction sit in their own Try so a
            ' connection failure returns a fixed message without trying to roll back a transaction
            ' that never began.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' Each command must carry tr, because SqlClient refuses to run a command on a
            ' connection with a pending local transaction unless the command is enlisted in it.
            cmUsuario.Transaction = tr
            cmUsuario2.Transaction = tr
            cm_usuario_atualiza.Transaction = tr
            cmInsertComunicado.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            'salvar o usuario
            cmUsuario.ExecuteNonQuery()

            'Vincular a loja ao usuario se a loja for informada
            If wn_codlojaweb <> 0 Then
                ' This must run after cmUsuario, which just nulled cod_lojaweb; running it first
                ' would have its value wiped by that later update.
                cmUsuario2.ExecuteNonQuery()
            End If

            'incluir lojas atualizar
            For xcont = 0 To tbLojas.Rows.Count - 1

                Dim xrow As DataRow = tbLojas.Rows(xcont)

                ' The same store code feeds both the usuario_atualiza insert and the counter
                ' update. Example: tbLojas rows with codes 3 and 7 produce two usuario_atualiza
                ' rows and increment comunica on stores 3 and 7.
                cm_usuario_atualiza.Parameters("ploja").Value = xrow("codigo")
                cm_usuario_atualiza.Parameters("pcod_usuario").Value = wn_codigousuario
                cm_usuario_atualiza.ExecuteNonQuery()

                cmInsertComunicado.Parameters("pcodigo").Value = xrow("codigo")
                cmInsertComunicado.ExecuteNonQuery()

            Next

            ' Commit happens before the connection is closed, and vf is set True only after the
            ' commit has succeeded.
            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                ' Rollback undoes every statement of this call, so a failure on the third store
                ' leaves neither the user flags nor the earlier stores changed. If rollback itself
                ' throws, the inner Catch returns a generic communication message instead of the
                ' original error text.
                tr.Rollback()
                fechar_cn(cn)
                ' mensagem_erro_comum builds the returned text from the exception message for this
                ' registration.
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Replaces the user's set of main-menu entries with the "codigo" values in tbAcesso, then
    ''' removes the user's option grants that no longer belong to any granted main entry, all in one
    ''' transaction. An empty tbAcesso leaves the user with no main entries and therefore no option
    ''' grants.
    ''' </summary>
    Public Function frmControleAcessoPrincipal_salvar(wn_registro As Integer, wn_codigousuario As Integer, tbAcesso As DataTable) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'comando para excluir o controle de acesso
        Dim cmDeletar As New SqlCommand
        cmDeletar.Connection = cn
        ' Delete-then-insert replacement: all current main entries of the user are dropped, so
        ' tbAcesso must list the complete new set, not only additions.
        cmDeletar.CommandText = "delete from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cmDeletar.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmDeletar.Parameters("pcod_usuario").Value = wn_codigousuario

        Dim cmInserir As New SqlCommand
        cmInserir.Connection = cn
        cmInserir.CommandText = "insert into acesso_usuario_principal (cod_principal,cod_usuario) values (@pcod_principal,@pcod_usuario)"
        cmInserir.Parameters.Add("pcod_principal", SqlDbType.Int)
        cmInserir.Parameters.Add("pcod_usuario", SqlDbType.Int)

        'excluir as opcoes vinculadas a principal, que não estao mais no acesso
        Dim cmDelOpcao As New SqlCommand
        cmDelOpcao.Connection = cn
        ' The subquery lists every option under a main entry the user holds after the inserts; any
        ' option grant outside that list is deleted. Example: a user who had main entries 1 and 2,
        ' saved with only 1 in tbAcesso, loses the options under 2 and keeps those under 1.
        cmDelOpcao.CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario and cod_opcao not in (select acesso_opcao.codigo from acesso_opcao inner join acesso_principal on acesso_opcao.cod_principal=acesso_principal.codigo inner join acesso_usuario_principal on acesso_principal.codigo=acesso_usuario_principal.cod_principal where acesso_usuario_principal.cod_usuario=@pcod_usuario)"
        cmDelOpcao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmDelOpcao.Parameters("pcod_usuario").Value = wn_codigousuario

        Dim xcont As Integer
        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmDeletar.Transaction = tr
            cmInserir.Transaction = tr
            cmDelOpcao.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            'deletar o acesso
            cmDeletar.ExecuteNonQuery()

            'inserir o acesso
            For xcont = 0 To tbAcesso.Rows.Count - 1

                Dim xrow As DataRow = tbAcesso.Rows(xcont)

                ' Each row's "codigo" becomes one acesso_usuario_principal row; a failing insert
                ' aborts the loop and the Catch rolls back the earlier delete as well.
                cmInserir.Parameters("pcod_principal").Value = xrow("codigo")
                cmInserir.Parameters("pcod_usuario").Value = wn_codigousuario
                cmInserir.ExecuteNonQuery()

            Next

            'exclui opcoes de menus nao mais vinculados a principal
            cmDelOpcao.ExecuteNonQuery()

            ' The option prune ran after the inserts within the same transaction, so its subquery
            ' saw the new main-entry set; commit makes all three steps visible together.
            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Makes the destination user's permissions an exact copy of the origin user's: all destination
    ''' main and option grants are deleted, then the origin's rows are copied with the destination
    ''' code. An origin with no grants leaves the destination with none; if origin and destination
    ''' are the same user, the deletes run first, so the copy finds nothing and the user ends with
    ''' no grants.
    ''' </summary>
    Public Function frmControleAcessoCopiar_salvar(wn_registro As Integer, wn_codigousuarioorigem As Integer, wn_codigousuariodestino As Integer) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'comando para excluir o controle de acesso
        Dim cmDeletarPrincipal As New SqlCommand
        cmDeletarPrincipal.Connection = cn
        cmDeletarPrincipal.CommandText = "delete from acesso_usuario_principal where cod_usuario=@pcod_usuario"
        cmDeletarPrincipal.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmDeletarPrincipal.Parameters("pcod_usuario").Value = wn_codigousuariodestino

        Dim cmDeletarOpcao As New SqlCommand
        cmDeletarOpcao.Connection = cn
        cmDeletarOpcao.CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario"
        cmDeletarOpcao.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmDeletarOpcao.Parameters("pcod_usuario").Value = wn_codigousuariodestino

        Dim cmInsertPrincipal As New SqlCommand
        cmInsertPrincipal.Connection = cn
        ' With no column list, the two selected values fill the table's columns in their declared
        ' order, so this relies on acesso_usuario_principal having the main-entry code first and
        ' the user code second.
        cmInsertPrincipal.CommandText = "insert into acesso_usuario_principal select cod_principal,@pdestino from acesso_usuario_principal where cod_usuario=@porigem"
        cmInsertPrincipal.Parameters.Add("pdestino", SqlDbType.Int)
        cmInsertPrincipal.Parameters.Add("porigem", SqlDbType.Int)
        cmInsertPrincipal.Parameters("pdestino").Value = wn_codigousuariodestino
        cmInsertPrincipal.Parameters("porigem").Value = wn_codigousuarioorigem

        Dim cmInsertOpcao As New SqlCommand
        cmInsertOpcao.Connection = cn
        ' Same column-order reliance as the main-entry copy: option code first, user code second.
        cmInsertOpcao.CommandText = "insert into acesso_usuario_opcao select cod_opcao,@pdestino from acesso_usuario_opcao where cod_usuario=@porigem"
        cmInsertOpcao.Parameters.Add("pdestino", SqlDbType.Int)
        cmInsertOpcao.Parameters.Add("porigem", SqlDbType.Int)
        cmInsertOpcao.Parameters("pdestino").Value = wn_codigousuariodestino
        cmInsertOpcao.Parameters("porigem").Value = wn_codigousuarioorigem

        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmDeletarPrincipal.Transaction = tr
            cmDeletarOpcao.Transaction = tr
            cmInsertPrincipal.Transaction = tr
            cmInsertOpcao.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            'deletar o acesso
            cmDeletarPrincipal.ExecuteNonQuery()
            ' Both deletes run before both inserts so the destination's old rows never mix with
            ' the copied ones.
            cmDeletarOpcao.ExecuteNonQuery()

            'copiar o acesso
            cmInsertPrincipal.ExecuteNonQuery()
            cmInsertOpcao.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Replaces the user's option grants for one main entry only: options under wn_codprincipal are
    ''' deleted, then each "codigo" in tbAcesso is inserted. Grants under other main entries are not
    ''' touched; an empty tbAcesso just clears this main entry's options.
    ''' </summary>
    Public Function frmControleAcessoOpcao_salvar(wn_registro As Integer, wn_codigousuario As Integer, wn_codprincipal As Integer, tbAcesso As DataTable) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        Dim cmInserir As New SqlCommand
        cmInserir.Connection = cn
        cmInserir.CommandText = "insert into acesso_usuario_opcao (cod_opcao,cod_usuario) values (@pcod_opcao,@pcod_usuario)"
        cmInserir.Parameters.Add("pcod_opcao", SqlDbType.Int)
        cmInserir.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmDelete As New SqlCommand
        cmDelete.Connection = cn
        ' The subquery selects the options of the given main entry; the join to acesso_principal
        ' limits it to a main entry that exists in that table.
        cmDelete.CommandText = "delete from acesso_usuario_opcao where cod_usuario=@pcod_usuario and cod_opcao in (select acesso_opcao.codigo from acesso_opcao inner join acesso_principal on acesso_opcao.cod_principal=acesso_principal.codigo where acesso_principal.codigo=@pcod_principal)"
        cmDelete.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmDelete.Parameters.Add("pcod_principal", SqlDbType.Int)
        cmDelete.Parameters("pcod_usuario").Value = wn_codigousuario
        cmDelete.Parameters("pcod_principal").Value = wn_codprincipal

        Dim xcont As Integer
        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmInserir.Transaction = tr
            cmDelete.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            ' The scoped delete runs before the inserts so re-saving the same options does not
            ' collide with the rows already there.
            cmDelete.ExecuteNonQuery()

            'inserir o acesso
            For xcont = 0 To tbAcesso.Rows.Count - 1

                Dim xrow As DataRow = tbAcesso.Rows(xcont)

                cmInserir.Parameters("pcod_opcao").Value = xrow("codigo")
                cmInserir.Parameters("pcod_usuario").Value = wn_codigousuario
                cmInserir.ExecuteNonQuery()

            Next

            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Creates an active representative named wc_nomeusuario and then stores an encrypted default
    ''' password for it, in one transaction, so a failure in either step leaves no representative
    ''' behind.
    ''' </summary>
    Public Function frmUsuarioRepresentante_Gravar_I(wn_registro As Integer, wc_nomeusuario As String) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'incluir a pessoa
        Dim cmInsert As New SqlCommand
        cmInsert.Connection = cn
        ' The batch returns scope_identity cast to int, so ExecuteScalar yields the codigo
        ' generated by this insert and not one produced in another scope such as a trigger.
        cmInsert.CommandText = "insert into usuario_representante (descricao,ativo) values (@pdescricao,@pativo); select cast(scope_identity() as int)"
        cmInsert.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmInsert.Parameters.Add("pativo", SqlDbType.Bit)
        cmInsert.Parameters("pdescricao").Value = wc_nomeusuario
        cmInsert.Parameters("pativo").Value = True

        'atualizar a senha padrao
        Dim cmSenha As New SqlCommand
        cmSenha.Connection = cn
        cmSenha.CommandText = "update usuario_representante set senha=@psenha where codigo=@pcodigo"
        cmSenha.Parameters.Add("psenha", SqlDbType.VarChar)
        cmSenha.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmInsert.Transaction = tr
            cmSenha.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            ' The new representative is always created active and without a password. The password
            ' is written in a separate step because it is encrypted with a value built from the
            ' new code, which the insert returns.
            'capture o ultimo
            Dim xcod1 As Integer = cmInsert.ExecuteScalar

            'senha padrao 123
            Dim xsenha1 As String = Senhas.criptografa("123", strzeron(xcod1, 4))

            ' The password was encrypted with a key from strzeron over the new code with width 4,
            ' the same derivation frmUsuarioRepresentanteSenha_Gravar_U uses, so the stored value
            ' is tied to this specific code.
            cmSenha.Parameters("psenha").Value = xsenha1
            cmSenha.Parameters("pcodigo").Value = xcod1
            cmSenha.ExecuteNonQuery()

            ' Commit covers both the insert and the password update; the new code is not returned
            ' to the caller, only vf and mensagem.
            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try

        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Encrypts wc_senha with a key derived from the representative code and writes it in a
    ''' single-statement transaction.
    ''' </summary>
    Public Function frmUsuarioRepresentanteSenha_Gravar_U(wn_registro As Integer, wc_senha As String, wn_codigousuario As Integer) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        'criptografar a senha
        Dim xsenha1 As String = Senhas.criptografa(wc_senha, strzeron(wn_codigousuario, 4))

        ' The encryption already ran before the connection opens, keyed by strzeron over
        ' wn_codigousuario with width 4, so the same password stored for two different codes gives
        ' different values.
        Dim cmAtualizSenha As New SqlCommand
        cmAtualizSenha.Connection = cn
        cmAtualizSenha.CommandText = "update usuario_representante set senha=@psenha where codigo=@pcodigo"
        cmAtualizSenha.Parameters.Add("psenha", SqlDbType.VarChar)
        cmAtualizSenha.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAtualizSenha.Parameters("psenha").Value = xsenha1
        cmAtualizSenha.Parameters("pcodigo").Value = wn_codigousuario

        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmAtualizSenha.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            ' If no representative has this code the update touches zero rows, raises no error,
            ' and the function still reports vf True.
            cmAtualizSenha.ExecuteNonQuery()

            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try

        End Try

        Return tbretorno

    End Function

    ''' <summary>
    ''' Replaces the representative's brand list with the rows of tbMarcas, read from the column
    ''' "cod_marca" rather than "codigo" as the other functions use. An empty tbMarcas leaves the
    ''' representative with no brands.
    ''' </summary>
    Public Function frmUsuarioRepresentante_Marcas(wn_registro As Integer, wn_codigousuario As Integer, tbMarcas As DataTable) As DataTable

        'abrir conexao
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        'preparo a saida de dados
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("vf") = False

        Dim cmDeletar As New SqlCommand
        cmDeletar.Connection = cn
        ' All current brand links of the representative are removed first, so tbMarcas must hold
        ' the full new list.
        cmDeletar.CommandText = "delete from representante_marca where cod_representante=@pcod_representante"
        cmDeletar.Parameters.Add("pcod_representante", SqlDbType.Int)
        cmDeletar.Parameters("pcod_representante").Value = wn_codigousuario

        Dim cmInserir As New SqlCommand
        cmInserir.Connection = cn
        cmInserir.CommandText = "insert into representante_marca (cod_representante,cod_marca) values (@pcod_representante,@pcod_marca)"
        cmInserir.Parameters.Add("pcod_representante", SqlDbType.Int)
        cmInserir.Parameters.Add("pcod_marca", SqlDbType.Int)

        Dim xcont As Integer
        Dim tr As SqlTransaction

        'abrir conexao
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmDeletar.Transaction = tr
            cmInserir.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbretorno.Rows(0)("vf") = False
            Return tbretorno
        End Try

        'processar
        Try

            'deletar
            cmDeletar.ExecuteNonQuery()

            For xcont = 0 To tbMarcas.Rows.Count - 1

                Dim xrow As DataRow = tbMarcas.Rows(xcont)

                cmInserir.Parameters("pcod_representante").Value = wn_codigousuario
                ' A missing "cod_marca" column or a failing insert throws here, and the Catch
                ' rolls back the delete too, keeping the previous brand list intact.
                cmInserir.Parameters("pcod_marca").Value = xrow("cod_marca")
                cmInserir.ExecuteNonQuery()

            Next

            ' Commit makes the delete and every insert visible at once; vf turns True only after
            ' it succeeds.
            tr.Commit()
            fechar_cn(cn)

            tbretorno.Rows(0)("mensagem") = ""
            tbretorno.Rows(0)("vf") = True

        Catch exp As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, exp.Message, True)
                tbretorno.Rows(0)("vf") = False
            Catch expx As Exception
                fechar_cn(cn)
                tbretorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbretorno.Rows(0)("vf") = False
            End Try
        End Try

        Return tbretorno

    End Function

End Module
