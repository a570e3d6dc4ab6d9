' Four database maintenance routines, each returning a one-row retornoDataTable whose "vf" column
' reports success and whose "mensagem" column carries any error text. Every routine follows the
' same path: build parameterised SqlCommands on a connection from string_conexao, open it with
' abrir_cnSQL, bind all commands to one SqlTransaction, do the work, then commit or roll back. If
' opening the connection or starting the transaction fails, a fixed message is returned at once.
' Any later failure rolls back and reports through mensagem_erro_comum. Three of the routines add
' a row to an *_atualiza table for each affected store and also run "comunica=comunica+1" on that
' store's loja row for every queued row.
Imports System.Data.SqlClient
Imports LordaNor.dsRetornoWeb

Partial Module WebServiceLocal
    ''' <summary>
    ''' Replaces the whole contents of acesso_opcoes and acesso_botao with the caller's rows, then
    ''' queues an "I" entry for every active store against every row now in those tables. Example: 3
    ''' active stores, 10 option rows and 4 button rows give 30 acesso_opcoes_atualiza rows, 12
    ''' acesso_botao_atualiza rows, and 42 comunica increments, 14 for each store.
    ''' </summary>
    Public Function frmControleAcessoLoja_salvar(wn_registro As Integer, tbOpcoes As DataTable, tbBotao As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result starts as failure with an empty message, and only the path after a successful
        ' commit sets vf to True.
        Dim tb As New retornoDataTable
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim ad As SqlDataAdapter
        Dim tbLojas As New DataTable("lojas")
        Dim tbAcessoOpcoes As New DataTable("opcoes")
        Dim tbAcessoBotao As New DataTable("botao")

        Dim cmdLojas As New SqlCommand
        cmdLojas.Connection = cn
        cmdLojas.CommandText = "select codigo from loja where ativo=1"

        Dim cmdAcessoOpcoes As New SqlCommand
        cmdAcessoOpcoes.Connection = cn
        cmdAcessoOpcoes.CommandText = "select * from acesso_opcoes"

        Dim cmdAcessoBotao As New SqlCommand
        cmdAcessoBotao.Connection = cn
        cmdAcessoBotao.CommandText = "select * from acesso_botao"

        Dim cmdUpdAcessoOpcoes As New SqlCommand
        cmdUpdAcessoOpcoes.Connection = cn
        cmdUpdAcessoOpcoes.CommandText = "insert into acesso_opcoes_atualiza (loja,cod_acesso_opcoes,operacao) values (@ploja,@pcod_acesso_opcoes,@poperacao)"
        ' Parameters are declared here without values, and each loop pass below overwrites them
        ' before executing, so one command object serves every row.
        cmdUpdAcessoOpcoes.Parameters.Add("ploja", SqlDbType.Int)
        cmdUpdAcessoOpcoes.Parameters.Add("pcod_acesso_opcoes", SqlDbType.Int)
        cmdUpdAcessoOpcoes.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdUpdAcessoBotao As New SqlCommand
        cmdUpdAcessoBotao.Connection = cn
        cmdUpdAcessoBotao.CommandText = "insert into acesso_botao_atualiza (loja,cod_acesso_botao,operacao) values (@ploja,@pcod_acesso_botao,@poperacao)"
        cmdUpdAcessoBotao.Parameters.Add("ploja", SqlDbType.Int)
        cmdUpdAcessoBotao.Parameters.Add("pcod_acesso_botao", SqlDbType.Int)
        cmdUpdAcessoBotao.Parameters.Add("poperacao", SqlDbType.VarChar)

        Dim cmdLojaComunica As New SqlCommand
        cmdLojaComunica.Connection = cn
        cmdLojaComunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdLojaComunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdApagaOpcoes As New SqlCommand
        cmdApagaOpcoes.Connection = cn
        cmdApagaOpcoes.CommandText = "delete from acesso_opcoes"
        Dim cmdApagaBotao As New SqlCommand
        cmdApagaBotao.Connection = cn
        cmdApagaBotao.CommandText = "delete from acesso_botao"

        Dim cmdInsertOpcoes As New SqlCommand
        cmdInsertOpcoes.Connection = cn
        cmdInsertOpcoes.CommandText = "insert into acesso_opcoes (guia,opcao,tipomaquina,tipoacesso) values (@pguia,@popcao,@ptipomaquina,@ptipoacesso)"
        cmdInsertOpcoes.Parameters.Add("pguia", SqlDbType.Int)
        cmdInsertOpcoes.Parameters.Add("popcao", SqlDbType.Int)
        cmdInsertOpcoes.Parameters.Add("ptipomaquina", SqlDbType.Int)
        cmdInsertOpcoes.Parameters.Add("ptipoacesso", SqlDbType.Int)

        Dim cmdInsertBotao As New SqlCommand
        cmdInsertBotao.Connection = cn
        cmdInsertBotao.CommandText = "insert into acesso_botao (guia,opcao,botao,tipoacesso) values (@pguia,@popcao,@pbotao,@ptipoacesso)"
        cmdInsertBotao.Parameters.Add("pguia", SqlDbType.Int)
        cmdInsertBotao.Parameters.Add("popcao", SqlDbType.Int)
        cmdInsertBotao.Parameters.Add("pbotao", SqlDbType.Int)
        cmdInsertBotao.Parameters.Add("ptipoacesso", SqlDbType.Int)

        Dim linha, linha2 As Integer
        Dim rw As DataRow
        Dim tr As SqlTransaction

        Try
            ' SqlClient requires every command on a connection with a pending local transaction to
            ' carry that transaction, or execution throws, so each command built above is bound
            ' here.
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdLojas.Transaction = tr
            cmdAcessoOpcoes.Transaction = tr
            cmdAcessoBotao.Transaction = tr
            cmdUpdAcessoOpcoes.Transaction = tr
            cmdUpdAcessoBotao.Transaction = tr
            cmdLojaComunica.Transaction = tr
            cmdApagaOpcoes.Transaction = tr
            cmdApagaBotao.Transaction = tr
            cmdInsertOpcoes.Transaction = tr
            cmdInsertBotao.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' The deletes run inside the same transaction as the inserts, so a failure on any
            ' later row rolls the tables back to their previous contents instead of leaving them
            ' empty or half-filled.
            cmdApagaOpcoes.ExecuteNonQuery()
            cmdApagaBotao.ExecuteNonQuery()
            ' tbOpcoes must have guia, opcao, tipomaquina and tipoacesso columns. A missing column
            ' throws, which lands in the Catch and undoes the deletes. An empty tbOpcoes simply
            ' leaves acesso_opcoes empty.
            For linha = 0 To tbOpcoes.Rows.Count - 1
                rw = tbOpcoes.Rows(linha)
                cmdInsertOpcoes.Parameters("pguia").Value = rw.Item("guia")
                cmdInsertOpcoes.Parameters("popcao").Value = rw.Item("opcao")
                cmdInsertOpcoes.Parameters("ptipomaquina").Value = rw.Item("tipomaquina")
                cmdInsertOpcoes.Parameters("ptipoacesso").Value = rw.Item("tipoacesso")
                cmdInsertOpcoes.ExecuteNonQuery()
                rw = Nothing
            Next
            For linha = 0 To tbBotao.Rows.Count - 1
                rw = tbBotao.Rows(linha)
                cmdInsertBotao.Parameters("pguia").Value = rw.Item("guia")
                cmdInsertBotao.Parameters("popcao").Value = rw.Item("opcao")
                cmdInsertBotao.Parameters("pbotao").Value = rw.Item("botao")
                cmdInsertBotao.Parameters("ptipoacesso").Value = rw.Item("tipoacesso")
                cmdInsertBotao.ExecuteNonQuery()
                rw = Nothing
            Next

            ' These reads come after the inserts, inside the transaction, so they see the newly
            ' written rows. codigo is not in the insert column lists, so the values read here come
            ' from the database.
            ad = New SqlDataAdapter(cmdLojas)
            ad.Fill(tbLojas)
            ad = New SqlDataAdapter(cmdAcessoOpcoes)
            ad.Fill(tbAcessoOpcoes)
            ad = New SqlDataAdapter(cmdAcessoBotao)
            ad.Fill(tbAcessoBotao)
            ' Outer loop over access rows, inner loop over stores: every active store gets one
            ' queue row per access row. With no active stores nothing is queued, yet the
            ' replacement still commits.
            For linha2 = 0 To tbAcessoOpcoes.Rows.Count - 1
                For linha = 0 To tbLojas.Rows.Count - 1
                    rw = tbLojas.Rows(linha)
                    cmdUpdAcessoOpcoes.Parameters("ploja").Value = rw.Item("codigo")
                    cmdUpdAcessoOpcoes.Parameters("pcod_acesso_opcoes").Value = tbAcessoOpcoes.Rows(linha2).Item("codigo")
                    cmdUpdAcessoOpcoes.Parameters("poperacao").Value = "I"
                    cmdUpdAcessoOpcoes.ExecuteNonQuery()
                    cmdLojaComunica.Parameters("pcodigo").Value = rw.Item("codigo")
                    cmdLojaComunica.ExecuteNonQuery()
                    rw = Nothing
                Next
            Next
            For linha2 = 0 To tbAcessoBotao.Rows.Count - 1
                For linha = 0 To tbLojas.Rows.Count - 1
                    rw = tbLojas.Rows(linha)
                    cmdUpdAcessoBotao.Parameters("ploja").Value = rw.Item("codigo")
                    cmdUpdAcessoBotao.Parameters("pcod_acesso_botao").Value = tbAcessoBotao.Rows(linha2).Item("codigo")
                    cmdUpdAcessoBotao.Parameters("poperacao").Value = "I"
                    cmdUpdAcessoBotao.ExecuteNonQuery()
                    cmdLojaComunica.Parameters("pcodigo").Value = rw.Item("codigo")
                    cmdLojaComunica.ExecuteNonQuery()
                    rw = Nothing
                Next
            Next

            ' Commit happens before the connection is closed, and vf becomes True only once the
            ' commit has returned without error.
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            ' Rollback can itself throw when the connection has dropped. The inner Catch then
            ' replaces the detailed error with a generic connection message and still closes the
            ' connection.
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex3 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try
        Return tb
    End Function

    ''' <summary>
    ''' Resets the password of every user whose cod_tipo matches a codigo in tbTiposUsuarios. Each
    ''' user then gets one usuario_atualiza 'U' row and one comunica increment per store listed in
    ''' tbLojas. The store list comes from the caller and is not filtered by ativo here.
    ''' </summary>
    Public Function frmUsuario_ResetSenha(wn_registro As Integer, tbTiposUsuarios As DataTable, tbLojas As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New retornoDataTable
        Dim tbUsuarios As New DataTable("usuarios")
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim cmdUsuarios As New SqlCommand
        cmdUsuarios.Connection = cn
        cmdUsuarios.CommandText = "select codigo from usuario where cod_tipo = @pcod_tipo"
        cmdUsuarios.Parameters.Add("pcod_tipo", SqlDbType.Int)

        Dim cmdSenha As New SqlCommand
        cmdSenha.Connection = cn
        cmdSenha.CommandText = "update usuario set senha=@psenha where codigo=@pcodigo"
        cmdSenha.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdSenha.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUsuario As New SqlCommand
        cmdUsuario.Connection = cn
        cmdUsuario.CommandText = "insert into usuario_atualiza (loja,cod_usuario,operacao) values (@ploja,@pcod_usuario,'U')"
        cmdUsuario.Parameters.Add("ploja", SqlDbType.Int)
        cmdUsuario.Parameters.Add("pcod_usuario", SqlDbType.Int)

        Dim cmdLojaComunica As New SqlCommand
        cmdLojaComunica.Connection = cn
        cmdLojaComunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdLojaComunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim linha, linha2 As Integer
        Dim rwTiposUsuarios, rwTiposLojas As DataRow
        Dim tr As SqlTransaction
        Dim senhaCriptografa As String
        Dim ad As SqlDataAdapter

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdUsuarios.Transaction = tr
            cmdSenha.Transaction = tr
            cmdUsuario.Transaction = tr
            cmdLojaComunica.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ' Each Fill appends into the same tbUsuarios, so the table accumulates the users of
            ' every requested type. A type listed twice in tbTiposUsuarios loads its users twice,
            ' and they are then updated and queued twice.
            For linha = 0 To tbTiposUsuarios.Rows.Count - 1
                rwTiposUsuarios = tbTiposUsuarios.Rows(linha)
                cmdUsuarios.Parameters("pcod_tipo").Value = rwTiposUsuarios.Item("codigo")
                ad = New SqlDataAdapter(cmdUsuarios)
                ad.Fill(tbUsuarios)
                rwTiposUsuarios = Nothing
            Next

            For linha = 0 To tbUsuarios.Rows.Count - 1
                Dim rw = tbUsuarios.Rows(linha)
                ' Every user's stored value comes from the same plain text "123" passed to
                ' criptografa, together with strzeron applied to that user's codigo with width 4.
                senhaCriptografa = criptografa("123", strzeron(rw.Item("codigo"), 4))
                cmdSenha.Parameters("psenha").Value = senhaCriptografa
                cmdSenha.Parameters("pcodigo").Value = rw.Item("codigo")
                cmdSenha.ExecuteNonQuery()
                rw = Nothing

                ' Example: 5 matching users and 2 stores give 5 password updates, 10
                ' usuario_atualiza rows, and 5 comunica increments for each store.
                For linha2 = 0 To tbLojas.Rows.Count - 1
                    rwTiposLojas = tbLojas.Rows(linha2)
                    cmdUsuario.Parameters("ploja").Value = rwTiposLojas.Item("codigo")
                    ' rw was set to Nothing after the password update, so the user's codigo is
                    ' read again from tbUsuarios by the outer index.
                    cmdUsuario.Parameters("pcod_usuario").Value = tbUsuarios.Rows(linha).Item("codigo")
                    cmdUsuario.ExecuteNonQuery()

                    cmdLojaComunica.Parameters("pcodigo").Value = rwTiposLojas.Item("codigo")
                    cmdLojaComunica.ExecuteNonQuery()
                    rwTiposLojas = Nothing
                Next linha2
            Next

            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex3 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try

        Return tb
    End Function


    ''' <summary>
    ''' Queues every script text in tbScript for one store or for all active stores, inserting one
    ''' script_atualiza row with deletar=0 and one comunica increment per script and store.
    ''' </summary>
    Public Function frmScriptVelmerex(wn_registro As Integer, wn_codigoloja As Integer, tbScript As DataTable) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New retornoDataTable
        Dim tbLojas As New DataTable()
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim ad As SqlDataAdapter

        Dim cmdScriptAtualiza As New SqlCommand
        cmdScriptAtualiza.Connection = cn
        cmdScriptAtualiza.CommandText = "insert into script_atualiza (loja,script,deletar) values (@ploja,@pscript,0)"
        cmdScriptAtualiza.Parameters.Add("ploja", SqlDbType.Int)
        cmdScriptAtualiza.Parameters.Add("pscript", SqlDbType.VarChar)

        Dim cmdLojaComunica As New SqlCommand
        cmdLojaComunica.Connection = cn
        cmdLojaComunica.CommandText = "update loja set comunica=comunica+1 where codigo=@pcodigo"
        cmdLojaComunica.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdLoja As New SqlCommand
        cmdLoja.Connection = cn
        ' A wn_codigoloja of 0 means every store with ativo=1. Any other value selects that single
        ' store without checking ativo. A code with no matching store yields an empty list, so
        ' nothing is queued and the call still reports success.
        If wn_codigoloja = 0 Then
            cmdLoja.CommandText = "select codigo from loja where ativo=1"
        Else
            cmdLoja.CommandText = "select codigo from loja where codigo=@pcodigo"
            cmdLoja.Parameters.Add("pcodigo", SqlDbType.Int)
            cmdLoja.Parameters("pcodigo").Value = wn_codigoloja
        End If

        Dim linha, linhaloja As Integer
        Dim tr As SqlTransaction
        Dim rwLoja As DataRow

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdScriptAtualiza.Transaction = tr
            cmdLojaComunica.Transaction = tr
            cmdLoja.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try
        Try
            ' The store list is read inside the transaction, on the same connection as the inserts
            ' that follow.
            ad = New SqlDataAdapter(cmdLoja)
            ad.Fill(tbLojas)
            ' Scripts form the outer loop, so each store receives its script_atualiza rows in the
            ' order of tbScript. Each tbScript row must have a "texto" column.
            For linha = 0 To tbScript.Rows.Count - 1
                For linhaloja = 0 To tbLojas.Rows.Count - 1
                    rwLoja = tbLojas.Rows(linhaloja)
                    ' The script text value does not depend on the store, but it is reassigned on
                    ' each inner pass together with the store code.
                    cmdScriptAtualiza.Parameters("pscript").Value = tbScript.Rows(linha).Item("texto")
                    cmdScriptAtualiza.Parameters("ploja").Value = rwLoja.Item("codigo")
                    cmdScriptAtualiza.ExecuteNonQuery()
                    cmdLojaComunica.Parameters("pcodigo").Value = rwLoja.Item("codigo")
                    cmdLojaComunica.ExecuteNonQuery()
                    rwLoja = Nothing
                Next
            Next
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex3 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try

        Return tb
    End Function

    ''' <summary>
    ''' Recomputes cp_titulo.dtincidencia for every title whose subgroup has a non-zero incidencia,
    ''' setting it to dtvencimento moved by that many months. It then fills any still-null
    ''' dtincidencia with dtvencimento, all in one transaction.
    ''' </summary>
    Public Function frmAcertarDatasIncidencia(wn_registro As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim tb As New retornoDataTable
        Dim tbIncidencias As New DataTable("datas")
        tb.Rows.Add()
        tb.Rows(0)("mensagem") = ""
        tb.Rows(0)("vf") = False

        Dim ad As SqlDataAdapter
        Dim cmdIncidencias As New SqlCommand
        cmdIncidencias.Connection = cn
        ' Only titles reachable through cp_nota to a cp_subgrupo with incidencia<>0 are loaded.
        ' Titles under a subgroup with zero incidencia are handled only by the null fill at the
        ' end.
        cmdIncidencias.CommandText = "select cp_titulo.codigo,cp_titulo.dtvencimento,cp_subgrupo.incidencia from cp_titulo inner join cp_nota on cp_titulo.cod_nota=cp_nota.codigo inner join cp_subgrupo on cp_nota.cod_subgrupo=cp_subgrupo.codigo where cp_subgrupo.incidencia<>0"

        Dim cmdUpdIncidencias As New SqlCommand
        cmdUpdIncidencias.Connection = cn
        cmdUpdIncidencias.CommandText = "update cp_titulo set dtincidencia=@pdtincidencia where codigo=@pcodigo"
        cmdUpdIncidencias.Parameters.Add("pdtincidencia", SqlDbType.Date)
        cmdUpdIncidencias.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdUpdNulas As New SqlCommand
        cmdUpdNulas.Connection = cn
        cmdUpdNulas.CommandText = "update cp_titulo set dtincidencia=dtvencimento where dtincidencia is null"

        Dim i As Integer
        Dim d As Date
        Dim inc As Integer
        Dim tr As SqlTransaction

        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction()
            cmdIncidencias.Transaction = tr
            cmdUpdIncidencias.Transaction = tr
            cmdUpdNulas.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tb.Rows(0)("vf") = False
            Return tb
        End Try

        Try
            ad = New SqlDataAdapter(cmdIncidencias)
            ad.Fill(tbIncidencias)
            For i = 0 To tbIncidencias.Rows.Count - 1
                Dim rw = tbIncidencias.Rows(i)
                ' The implicit conversions throw if dtvencimento or incidencia is NULL, and that
                ' rolls back every update already made in this run.
                d = rw.Item("dtvencimento")
                inc = rw.Item("incidencia")
                ' AddMonths keeps the day of the month when possible and clamps to the last valid
                ' day otherwise. A due date on the 31st with incidencia 1, landing in a 30-day
                ' month, gives the 30th. A negative incidencia moves the date earlier.
                d = d.AddMonths(inc)
                cmdUpdIncidencias.Parameters("pdtincidencia").Value = d
                cmdUpdIncidencias.Parameters("pcodigo").Value = rw.Item("codigo")
                cmdUpdIncidencias.ExecuteNonQuery()
                rw = Nothing
            Next
            ' This runs after the loop, so it touches only titles the loop did not set that are
            ' still null. An existing non-null dtincidencia on a zero-incidencia title is left as
            ' it is.
            cmdUpdNulas.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cn)
            tb.Rows(0)("mensagem") = ""
            tb.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                ' tr was assigned in the first Try, and reaching this block means that Try did not
                ' return early, so the rollback acts on the transaction that ran the updates.
                tr.Rollback()
                fechar_cn(cn)
                tb.Rows(0)("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                tb.Rows(0)("vf") = False
            Catch ex3 As Exception
                tb.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tb.Rows(0)("vf") = False
                fechar_cn(cn)
            End Try
        End Try

        Return tb
    End Function

End Module
