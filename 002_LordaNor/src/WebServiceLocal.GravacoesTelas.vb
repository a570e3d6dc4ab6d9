Imports LordaNor.dsRetornoWeb
Imports System.Data.SqlClient

Partial Module WebServiceLocal

#Region "auxiliares das gravações"
    ' Runs wp_gravar on one command inside one transaction and returns the retorno table (vf, mensagem, codigo).
    Private Function wsb_gravar(wn_registro As Integer, wp_gravar As Action(Of SqlCommand, DataRow)) As DataTable
        ' Each save screen in this file passes its SQL work to this wrapper as a lambda that
        ' receives the shared command and the single result row. The lambda runs all its
        ' statements on that one command, so they share one transaction. It may write codigo into
        ' the row, and any exception it throws, including business messages such as an
        ' insufficient balance, becomes a rollback with vf False. Callers therefore signal a
        ' refusal by throwing, not by returning.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The result starts as a failure with codigo 0 and an empty message. vf becomes True only
        ' after the commit succeeds, so vf is never True for work that was rolled back.
        Dim tbretorno As New retornoDataTable
        tbretorno.Rows.Add()
        tbretorno.Rows(0)("mensagem") = ""
        tbretorno.Rows(0)("codigo") = 0
        tbretorno.Rows(0)("vf") = False

        Dim cm As New SqlCommand
        cm.Connection = cn
        Dim tr As SqlTransaction

        ' Opening the connection and BeginTransaction are guarded apart from the work. A
        ' connection failure returns at once, without a Rollback on a transaction that was never
        ' started, and tr is used below only after this block has succeeded.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            ' The command must be enlisted here because SqlClient refuses to run a command on a
            ' connection that has a pending local transaction unless the command carries that
            ' transaction. wsb_exec, wsb_escalar and wsb_tabela all reuse this same cm, so every
            ' statement of a save runs inside tr.
            cm.Transaction = tr
        Catch exp As Exception
            fechar_cn(cn)
            tbretorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Return tbretorno
        End Try

        Try
            ' The lambda may already have written codigo into the row before it fails. That value
            ' stays in the row, but vf stays False, so callers must check vf before they trust
            ' codigo.
            wp_gravar(cm, tbretorno.Rows(0))
            tr.Commit()
            fechar_cn(cn)
            tbretorno.Rows(0)("vf") = True
        Catch exp As Exception
            Try
                ' If the rollback or the close throws as well, the generic communication message
                ' below replaces the text from mensagem_erro_comum.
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

    ' Sets the text and the parameters (name, value, name, value...) of cm.
    Private Sub wsb_preparar(cm As SqlCommand, wc_sql As String, wo_parametros() As Object)
        ' Clearing first lets one command serve many statements in a row. Each call to wsb_exec,
        ' wsb_escalar or wsb_tabela replaces the previous text and the whole parameter set, so no
        ' parameter from an earlier statement reaches the next one.
        cm.CommandText = wc_sql
        cm.Parameters.Clear()
        ' The values come in name, value pairs, read two at a time. A trailing name with no value
        ' is ignored because the loop stops at Length - 2. For example {"pcodigo", 5,
        ' "pdescricao", "X"} gives pcodigo as Int with 5 and pdescricao as VarChar with X. Names
        ' carry no @, the same way the other commands in this module add their parameters.
        For i As Integer = 0 To wo_parametros.Length - 2 Step 2
            Dim wo_valor As Object = wo_parametros(i + 1)
            Dim wt_tipo As SqlDbType = SqlDbType.VarChar
            ' Nothing is sent as DBNull, so SQL receives NULL. A DBNull value, and any type the
            ' cases below do not list, such as String, keeps the VarChar default.
            If wo_valor Is Nothing Then wo_valor = DBNull.Value
            ' Select Case True runs the first branch whose TypeOf test holds, which maps the .NET
            ' type of the boxed value to a SQL type.
            Select Case True
                Case TypeOf wo_valor Is Integer, TypeOf wo_valor Is Short, TypeOf wo_valor Is Byte
                    wt_tipo = SqlDbType.Int
                Case TypeOf wo_valor Is Long
                    wt_tipo = SqlDbType.BigInt
                Case TypeOf wo_valor Is Boolean
                    wt_tipo = SqlDbType.Bit
                Case TypeOf wo_valor Is Date
                    wt_tipo = SqlDbType.DateTime
                ' Single and Double are converted with CDec before sending, so the value goes as a
                ' decimal number. For example, a Single 12.5 is sent as Decimal 12.5, which is how
                ' the Single prices and commissions of the screens reach the database.
                Case TypeOf wo_valor Is Single, TypeOf wo_valor Is Double, TypeOf wo_valor Is Decimal
                    wt_tipo = SqlDbType.Decimal
                    wo_valor = CDec(wo_valor)
                ' A byte array is sent as Image, the SQL binary type.
                Case TypeOf wo_valor Is Byte()
                    wt_tipo = SqlDbType.Image
                ' A TimeSpan is sent as Time. That is how Now.TimeOfDay reaches hrpagamento in
                ' frmCredBaixarParcelaCrediario.
                Case TypeOf wo_valor Is TimeSpan
                    wt_tipo = SqlDbType.Time
            End Select
            ' CStr is applied to the name slot, so any object in a name position becomes its text.
            cm.Parameters.Add(CStr(wo_parametros(i)), wt_tipo)
            cm.Parameters(CStr(wo_parametros(i))).Value = wo_valor
        Next
    End Sub

    ''' <summary>
    ''' Returns the row count from ExecuteNonQuery. Several callers use a result of 0 either to fall
    ''' back to an insert (stock rows) or to throw and roll back the whole save (instalments,
    ''' transfers, purchase items).
    ''' </summary>
    Private Function wsb_exec(cm As SqlCommand, wc_sql As String, ParamArray wo_parametros() As Object) As Integer
        wsb_preparar(cm, wc_sql, wo_parametros)
        Return cm.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' Returns the first column of the first row. A database NULL becomes Nothing, and no row at
    ''' all also comes back as Nothing, so callers can write If(result, default).
    ''' </summary>
    Private Function wsb_escalar(cm As SqlCommand, wc_sql As String, ParamArray wo_parametros() As Object) As Object
        wsb_preparar(cm, wc_sql, wo_parametros)
        Dim wo_retorno As Object = cm.ExecuteScalar()
        If wo_retorno Is DBNull.Value Then wo_retorno = Nothing
        Return wo_retorno
    End Function

    ' The running balance on the last row of the account's statement (0 when it has none), locked until the transaction ends.
    Private Function wsb_saldo_conta(cm As SqlCommand, wo_conta As Object) As Decimal
        ' If(..., 0D) turns an account with no statement rows into a balance of 0. For example, a
        ' last row with saldo 500 and a credit of 120 give 620 for the next row. Another posting
        ' that reads this account with the same hints waits for this transaction, so two postings
        ' cannot both start from 500.
        Return If(wsb_escalar(cm, "select top 1 saldo from cp_extrato with (updlock, holdlock) where cod_cc=@pcod_cc order by codigo desc", "pcod_cc", wo_conta), 0D)
    End Function

    ''' <summary>
    ''' The adapter reuses cm, which is enlisted in the save's transaction, so this read sees rows
    ''' written earlier in the same save. wc_tabela only names the returned DataTable.
    ''' </summary>
    Private Function wsb_tabela(cm As SqlCommand, wc_tabela As String, wc_sql As String, ParamArray wo_parametros() As Object) As DataTable
        wsb_preparar(cm, wc_sql, wo_parametros)
        Dim tb As New DataTable(wc_tabela)
        Dim ad As New SqlDataAdapter(cm)
        ad.Fill(tb)
        Return tb
    End Function

    ' Message of the last select that failed in wsb_consulta (the caller only sees an empty table).
    Friend wsb_ultimo_erro As String = ""

    ' Reads one table on its own connection; on error the table comes back without columns.
    Private Function wsb_consulta(wn_registro As Integer, wc_tabela As String, wc_sql As String, ParamArray wo_parametros() As Object) As DataTable
        ' Every call gets a fresh connection that is never opened here. The DataAdapter's Fill
        ' opens a closed connection and closes it again, so these reads run outside any save
        ' transaction and see only committed data.
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cm As New SqlCommand
        cm.Connection = cn
        Dim tb As New DataTable(wc_tabela)
        ' Errors are not passed to the caller. They are signalled by a table with no columns,
        ' which is why callers test Columns.Count = 0 instead of catching.
        Try
            wsb_preparar(cm, wc_sql, wo_parametros)
            Dim ad As New SqlDataAdapter(cm)
            ad.Fill(tb)
        Catch ex As Exception
            ' Only the message of the latest failure is kept in this module-level field. The next
            ' failing read overwrites it.
            wsb_ultimo_erro = ex.Message
            tb.Columns.Clear()
        End Try
        Return tb
    End Function

    ' Adds one select to a DataSet under the given name; False when it fails.
    Private Function wsb_consulta_ds(ByVal wn_registro As Integer, ByVal ds As DataSet, ByVal wc_tabela As String, ByVal wc_sql As String, ByVal ParamArray wo_param() As Object) As Boolean
        ' The table is added to ds even when the read failed, so the DataSet then holds an empty
        ' table under that name and the Boolean is the only failure signal. DataSet.Tables.Add
        ' throws for a second table with the same name, so each call needs its own wc_tabela.
        Dim tb As DataTable = wsb_consulta(wn_registro, wc_tabela, wc_sql, wo_param)
        ds.Tables.Add(tb)
        Return tb.Columns.Count > 0
    End Function

    ' " and campo in (@px0,@px1...)" for the codigo column of tb, its values added to wo_param; "" when tb is empty.
    Private Function wsb_filtro_lista(ByVal wc_campo As String, ByVal tb As DataTable, ByVal wc_prefixo As String, ByVal wo_param As List(Of Object)) As String
        ' Nothing or an empty table gives an empty filter, which means no restriction, instead of
        ' an in () list that SQL would reject.
        If tb Is Nothing OrElse tb.Rows.Count = 0 Then Return ""
        Dim wc_lista As String = ""
        ' Each row adds one numbered parameter, read from the first column of tb whatever its
        ' name. For example, field cod_loja, prefix pl and codes 4 and 9 give " and cod_loja in
        ' (@pl0,@pl1)" and append pl0, 4, pl1, 9 to wo_param, ready for wsb_preparar's name, value
        ' pairs.
        For i As Integer = 0 To tb.Rows.Count - 1
            wc_lista &= If(i = 0, "", ",") & "@" & wc_prefixo & i
            wo_param.Add(wc_prefixo & i)
            wo_param.Add(tb.Rows(i)(0))
        Next
        Return " and " & wc_campo & " in (" & wc_lista & ")"
    End Function

    ' Queues the record for each store in tbLojas (codigo) in <tabela>_atualiza and bumps the store's comunica.
    Private Sub wsb_atualiza_lojas(cm As SqlCommand, wc_tabela As String, wn_codigo As Integer, wc_operacao As String, tbLojas As DataTable)
        ' Nothing skips the queue altogether, and an empty table queues nothing. In both cases the
        ' change made before this call is still saved.
        If tbLojas Is Nothing Then Exit Sub
        For Each xrow As DataRow In tbLojas.Rows
            ' The queue table and its code column are built from wc_tabela: vendedor gives
            ' vendedor_atualiza with column cod_vendedor, so wc_tabela must name a table that has
            ' such a companion. Each store gets one queue row and its comunica rises by one, so
            ' three stores give three queue rows and three increments.
            wsb_exec(cm, "insert into " & wc_tabela & "_atualiza (loja,cod_" & wc_tabela & ",operacao) values (@ploja,@pcodigo,@poperacao)", "ploja", CInt(xrow("codigo")), "pcodigo", wn_codigo, "poperacao", wc_operacao)
            wsb_exec(cm, "update loja set comunica=comunica+1 where codigo=@pcodigo", "pcodigo", CInt(xrow("codigo")))
        Next
    End Sub
#End Region

#Region "cadastros: status e manutenção"
    Public Function frmVendedoresStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable) As DataTable
        ' Only the active flag changes. The change is queued as an update (U) for every store in
        ' tbLojas in the same transaction, so if the queue fails the flag is rolled back too.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update vendedor set ativo=@pativo where codigo=@pcodigo", "pativo", wl_ativo, "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "vendedor", wn_codigo, "U", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Same pattern as the seller status: the active flag of the payment method, then a U queue row
    ''' and a comunica increment per store in tbLojas.
    ''' </summary>
    Public Function frmVendaPagtoStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update venda_pagto set ativo=@pativo where codigo=@pcodigo", "pativo", wl_ativo, "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "venda_pagto", wn_codigo, "U", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Same pattern for a movement type: the flag and the store queue are committed or rolled back
    ''' together.
    ''' </summary>
    Public Function frmVendaMovimentoStatus_U(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update venda_movimento set ativo=@pativo where codigo=@pcodigo", "pativo", wl_ativo, "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "venda_movimento", wn_codigo, "U", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' A group code of 0 is stored as NULL, which leaves the seller without a group. No store is
    ''' queued for this change.
    ''' </summary>
    Public Function frmVendedoresGrupoAtualiza(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codgrupo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update vendedor set cod_grupovendedor=@pcod_grupo where codigo=@pcodigo", "pcod_grupo", If(wn_codgrupo = 0, CObj(DBNull.Value), wn_codgrupo), "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    ''' <summary>
    ''' A new seller is always inserted as active (ativo 1). The code read back with scope_identity
    ''' is written to the result row, and that value is then used for the store queue as an insert
    ''' (I).
    ''' </summary>
    Public Function frmVendedoresManutencao_GravaI(ByVal wn_registro As Integer, ByVal wc_nome As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           rr("codigo") = wsb_escalar(cm, "insert into vendedor (descricao,cod_loja,comissao,cod_tipo,ativo) values (@pdescricao,@pcod_loja,@pcomissao,@pcod_tipo,1); select cast(scope_identity() as int)", "pdescricao", wc_nome, "pcod_loja", wn_codloja, "pcomissao", wn_comissao, "pcod_tipo", wn_codtipo)
                                           wsb_atualiza_lojas(cm, "vendedor", rr("codigo"), "I", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' The caller already knows the code, but it is written to the result row anyway, so both the
    ''' insert and the update of a seller return it in codigo.
    ''' </summary>
    Public Function frmVendedoresManutencao_GravaU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codloja As Integer, ByVal wn_comissao As Single, ByVal tbLojas As DataTable, ByVal wn_codtipo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update vendedor set descricao=@pdescricao,cod_loja=@pcod_loja,comissao=@pcomissao,cod_tipo=@pcod_tipo where codigo=@pcodigo", "pdescricao", wc_descricao, "pcod_loja", wn_codloja, "pcomissao", wn_comissao, "pcod_tipo", wn_codtipo, "pcodigo", wn_codigo)
                                           rr("codigo") = wn_codigo
                                           wsb_atualiza_lojas(cm, "vendedor", wn_codigo, "U", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Every column of the payment method is overwritten from the parameters, so the caller must
    ''' send current values for the fields it did not edit. wn_descontoforma goes as Decimal through
    ''' wsb_preparar.
    ''' </summary>
    Public Function frmVendaPagtoManutencao_GravaUNovo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_descricaocupom As String, ByVal wn_codgrupo As Integer, ByVal tbLojas As DataTable, ByVal wc_pagacomissao As String, ByVal wc_IDpagto As String, ByVal wn_descontoforma As Single, ByVal wl_descontoacumulado As Boolean, ByVal wc_codtef As String, ByVal wl_solicitaNSU As Boolean, ByVal wn_codadm As Integer, ByVal wn_codsistematef As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update venda_pagto set descricao=@pdescricao,descricao_cupom=@pdescricao_cupom,cod_grupo=@pcod_grupo,pagacomissao=@ppagacomissao,IDpagto=@pIDpagto,descontoforma=@pdescontoforma,descontoacumulado=@pdescontoacumulado,cod_tef=@pcod_tef,solicitaNSU=@psolicitaNSU,cod_adm=@pcod_adm,cod_sistematef=@pcod_sistematef where codigo=@pcodigo",
                                                    "pdescricao", wc_descricao, "pdescricao_cupom", wc_descricaocupom, "pcod_grupo", wn_codgrupo, "ppagacomissao", wc_pagacomissao, "pIDpagto", wc_IDpagto, "pdescontoforma", wn_descontoforma,
                                                    "pdescontoacumulado", wl_descontoacumulado, "pcod_tef", wc_codtef, "psolicitaNSU", wl_solicitaNSU, "pcod_adm", wn_codadm, "pcod_sistematef", wn_codsistematef, "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "venda_pagto", wn_codigo, "U", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Removes every instalment setting of this payment method for that one store. Nothing is
    ''' queued for the stores here.
    ''' </summary>
    Public Function frmVendaPagtoParcelasLoja_Excluir(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_codvendapagto As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "delete from venda_pagtoparcelasloja where cod_loja=@pcod_loja and cod_vendapagto=@pcod_vendapagto", "pcod_loja", wn_codloja, "pcod_vendapagto", wn_codvendapagto)
                                       End Sub)
    End Function

    ''' <summary>
    ''' The user is created active for the stores (ativo and ativoloja 1) and blocked for the web
    ''' (ativoweb, ativowebloja and webrestrita 0). A store code of 0 becomes NULL, so the user is
    ''' tied to no store.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_I(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           Dim wn_codigo As Integer = wsb_escalar(cm, "insert into usuario (descricao,cod_tipo,cod_loja,ativo,ativoloja,ativoweb,ativowebloja,webrestrita) values (@pdescricao,@pcod_tipo,@pcod_loja,1,1,0,0,0); select cast(scope_identity() as int)", "pdescricao", wc_nomeusuario, "pcod_tipo", wn_codtipo, "pcod_loja", If(wn_codloja = 0, CObj(DBNull.Value), wn_codloja))
                                           ' The password can only be written after the insert,
                                           ' because the key given to Senhas.criptografa is built
                                           ' by strzeron from the new user code. The same fixed
                                           ' initial text is encrypted for every new user.
                                           wsb_exec(cm, "update usuario set senha=@psenha where codigo=@pcodigo", "psenha", Senhas.criptografa("123", strzeron(wn_codigo, 4)), "pcodigo", wn_codigo)
                                           rr("codigo") = wn_codigo
                                           wsb_atualiza_lojas(cm, "usuario", wn_codigo, "I", tbLojas)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Updates name, type and store (0 becomes NULL) and queues a U for the stores. The password is
    ''' left as it is.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_U(ByVal wn_registro As Integer, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update usuario set descricao=@pdescricao,cod_tipo=@pcod_tipo,cod_loja=@pcod_loja where codigo=@pcodigo", "pdescricao", wc_nomeusuario, "pcod_tipo", wn_codtipo, "pcod_loja", If(wn_codloja = 0, CObj(DBNull.Value), wn_codloja), "pcodigo", wn_codigousuario)
                                           rr("codigo") = wn_codigousuario
                                           wsb_atualiza_lojas(cm, "usuario", wn_codigousuario, "U", tbLojas)
                                       End Sub)
    End Function

    Public Function frmUnidadesManutencao_IU(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wl_fracionado As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           If wn_codigo = 0 Then
                                               ' unidade receives its codigo explicitly, taken as
                                               ' the highest existing code plus one. With codes up
                                               ' to 7 the new unit gets 8, and an empty table gives
                                               ' 1. The read runs in the save transaction, just
                                               ' before the insert that uses it.
                                               wn_codigo = CInt(wsb_escalar(cm, "select isnull(max(codigo),0)+1 from unidade"))
                                               wsb_exec(cm, "insert into unidade (codigo,descricao,fracionado) values (@pcodigo,@pdescricao,@pfracionado)", "pcodigo", wn_codigo, "pdescricao", wc_descricao, "pfracionado", wl_fracionado)
                                           Else
                                               wsb_exec(cm, "update unidade set descricao=@pdescricao,fracionado=@pfracionado where codigo=@pcodigo", "pdescricao", wc_descricao, "pfracionado", wl_fracionado, "pcodigo", wn_codigo)
                                           End If
                                           ' The code is returned on both paths, so after an
                                           ' insert the screen learns the code that was computed
                                           ' above.
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function
#End Region

#Region "vale presente e vale troca"
    ' Returns the new voucher code in codigo and its number (the one given, or one made from the code) in mensagem.
    Public Function frmValePresente_cadastrar(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date) As DataTable
        ' The lambda assigns wc_numero, and the code after the save reads it. Because the
        ' parameter is captured by the closure, a generated number made inside the transaction
        ' reaches the result this way.
        Dim tb As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                                          ' A number given by the caller must not exist yet.
                                                          ' An empty number skips the check, because the
                                                          ' number will be built from the new code below.
                                                          If wc_numero <> "" AndAlso CInt(wsb_escalar(cm, "select count(*) from valepresente where numero=@pnumero", "pnumero", wc_numero)) > 0 Then
                                                              Throw New Exception("Número de vale presente já cadastrado.")
                                                          End If
                                                          ' The starting value goes into both valorinicial and
                                                          ' valorsaldo through the same parameter, so a new
                                                          ' voucher's balance equals its value. The voucher is
                                                          ' stored with liberaimp 1 and liberacomp 0.
                                                          Dim wn_codigo As Integer = wsb_escalar(cm, "insert into valepresente (numero,cod_loja,cod_usuario,dtemissao,dtvalidade,valorinicial,valorsaldo,liberaimp,liberacomp) values (@pnumero,@pcod_loja,@pcod_usuario,@pdtemissao,@pdtvalidade,@pvalor,@pvalor,1,0); select cast(scope_identity() as int)",
                                                                   "pnumero", wc_numero, "pcod_loja", wn_loja, "pcod_usuario", wn_usuario, "pdtemissao", Today, "pdtvalidade", wd_validade, "pvalor", wn_valor)
                                                          ' When no number was given, the row is first
                                                          ' inserted with an empty number and then updated
                                                          ' with the number that codigocompleto_modulo11
                                                          ' builds from the new code. That code exists only
                                                          ' after the insert.
                                                          If wc_numero = "" Then
                                                              wc_numero = CStr(codigocompleto_modulo11(wn_codigo))
                                                              wsb_exec(cm, "update valepresente set numero=@pnumero where codigo=@pcodigo", "pnumero", wc_numero, "pcodigo", wn_codigo)
                                                          End If
                                                          ' Each voucher's history starts with operation 1 for
                                                          ' its full value. The history is stamped with Now,
                                                          ' while the emission date uses Today.
                                                          wsb_exec(cm, "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values (@pcod_vale,1,@pdata,@pcod_loja,@pcod_usuario,@pvalor)",
                                                                   "pcod_vale", wn_codigo, "pdata", Now, "pcod_loja", wn_loja, "pcod_usuario", wn_usuario, "pvalor", wn_valor)
                                                          rr("codigo") = wn_codigo
                                                      End Sub)
        ' Only on success is mensagem overwritten with the voucher number. On failure it keeps the
        ' error text.
        If tb.Rows(0)("vf") = True Then tb.Rows(0)("mensagem") = wc_numero
        Return tb
    End Function

    ' wn_valor comes negative for debit operations; the balance may not go below zero.
    Public Function frmValePresente_lancamento(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wn_operacao As Integer) As DataTable
        ' The balance read, the check, the history row and the balance change all run in one
        ' transaction.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' A voucher code that is not found reads as a balance
                                           ' of 0.
                                           Dim wn_saldo As Decimal = CDec(If(wsb_escalar(cm, "select valorsaldo from valepresente where codigo=@pcodigo", "pcodigo", wn_codigo), 0))
                                           ' For example, a balance of 50 accepts a debit of -50
                                           ' (new balance 0) and refuses -60 (it would be -10). A
                                           ' positive value passes whenever the current balance is
                                           ' not below zero.
                                           If wn_saldo + CDec(wn_valor) < 0 Then Throw New Exception("Saldo do vale presente insuficiente.")
                                           wsb_exec(cm, "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values (@pcod_vale,@pcod_operacao,@pdata,@pcod_loja,@pcod_usuario,@pvalor)",
                                                    "pcod_vale", wn_codigo, "pcod_operacao", wn_operacao, "pdata", Now, "pcod_loja", wn_loja, "pcod_usuario", wn_usuario, "pvalor", wn_valor)
                                           ' The balance is changed in SQL with valorsaldo+@pvalor
                                           ' instead of writing the figure checked above. The
                                           ' history row stores the signed value.
                                           wsb_exec(cm, "update valepresente set valorsaldo=valorsaldo+@pvalor where codigo=@pcodigo", "pvalor", wn_valor, "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    Public Function frmValeTroca_cadastrar(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_validade As Date, ByVal wc_cliente As String, ByVal wc_cpf As String) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' An exchange voucher always starts with status 1,
                                           ' order 0 and valorusado 0, marked liberaimp 1 and
                                           ' liberacomp 0.
                                           Dim wn_codigo As Integer = wsb_escalar(cm, "insert into valetroca (cod_loja,cod_usuario,dtemissao,dtvalidade,valor,nomecliente,cpfcliente,cod_status,pedido,valorusado,liberaimp,liberacomp) values (@pcod_loja,@pcod_usuario,@pdtemissao,@pdtvalidade,@pvalor,@pnomecliente,@pcpfcliente,1,0,0,1,0); select cast(scope_identity() as int)",
                                                    "pcod_loja", wn_loja, "pcod_usuario", wn_usuario, "pdtemissao", Today, "pdtvalidade", wd_validade, "pvalor", wn_valor, "pnomecliente", wc_cliente, "pcpfcliente", wc_cpf)
                                           ' The number is set after the insert, built from the
                                           ' new code by codigocompleto_modulo11 as for generated
                                           ' gift voucher numbers. So an exchange voucher never
                                           ' takes a number from the caller.
                                           wsb_exec(cm, "update valetroca set numero=@pnumero where codigo=@pcodigo", "pnumero", CStr(codigocompleto_modulo11(wn_codigo)), "pcodigo", wn_codigo)
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

    Public Function frmValeTroca_alterastatus(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wd_dtutiliza As Date, ByVal wn_valorusado As Single, ByVal wn_status As Integer, ByVal wn_lojauso As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           Dim wo_data As Object = wd_dtutiliza
                                           Dim wo_loja As Object = wn_lojauso
                                           ' A store code of 0 or below is stored as NULL. The use
                                           ' date and used value are stored exactly as given.
                                           If wn_lojauso <= 0 Then wo_loja = DBNull.Value
                                           wsb_exec(cm, "update valetroca set cod_status=@pcod_status,dtutiliza=@pdtutiliza,valorusado=@pvalorusado,cod_lojauso=@pcod_lojauso where codigo=@pcodigo",
                                                    "pcod_status", wn_status, "pdtutiliza", wo_data, "pvalorusado", wn_valorusado, "pcod_lojauso", wo_loja, "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    ' wn_periodo: 0 all, 1 issue, 2 validity, 3 use date; wn_status 0 and wc_cpf "" mean all.
    Public Function frmValeTroca_filtrar(ByVal wn_registro As Integer, ByVal wn_periodo As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_status As Integer, ByVal wc_cpf As String) As DataTable
        ' 1=1 lets every optional filter start with and. A period of 0, or any value other than 1
        ' to 3, adds no date filter.
        Dim wc_sql As String = "select * from valetroca where 1=1"
        Select Case wn_periodo
            Case 1 : wc_sql &= " and dtemissao>=@pinicio and dtemissao<=@pfinal"
            Case 2 : wc_sql &= " and dtvalidade>=@pinicio and dtvalidade<=@pfinal"
            Case 3 : wc_sql &= " and dtutiliza>=@pinicio and dtutiliza<=@pfinal"
        End Select
        ' The parameter list at the end is the same whatever filters were chosen. The text decides
        ' which of pinicio, pfinal, pcod_status and pcpf are used.
        If wn_status <> 0 Then wc_sql &= " and cod_status=@pcod_status"
        If wc_cpf <> "" Then wc_sql &= " and cpfcliente=@pcpf"
        ' Both bounds are sent as dates with no time part, and the filters use >= and <=, so the
        ' final bound is that day's midnight.
        Return wsb_consulta(wn_registro, "valetroca", wc_sql & " order by codigo", "pinicio", wd_inicio.Date, "pfinal", wd_final.Date, "pcod_status", wn_status, "pcpf", wc_cpf)
    End Function

    ' The sale behind a exchange voucher: tables cabec (data, horapedido, descricao of the seller) and itens.
    Public Function frmValeTroca_VerPedido(ByVal wn_registro As Integer, ByVal wn_pedido As Integer, ByVal wn_loja As Integer, ByVal wd_dt1 As Date, ByVal wd_dt2 As Date) As DataSet
        Dim ds As New DataSet
        ' The sale is found by order number, store and date range. When several sales match, the
        ' one with the highest codigo is taken (top 1 ordered by codigo desc).
        Dim tbCabec As DataTable = wsb_consulta(wn_registro, "cabec", "select top 1 venda_cabec.codigo,venda_cabec.dtvenda as data,venda_cabec.hrvenda as horapedido,isnull(vendedor.descricao,'') as descricao from venda_cabec left join vendedor on venda_cabec.cod_vendedor=vendedor.codigo where venda_cabec.pedido=@ppedido and venda_cabec.cod_loja=@pcod_loja and venda_cabec.dtvenda>=@pdt1 and venda_cabec.dtvenda<=@pdt2 order by venda_cabec.codigo desc",
                                                "ppedido", wn_pedido, "pcod_loja", wn_loja, "pdt1", wd_dt1.Date, "pdt2", wd_dt2.Date)
        ' A failed header read returns the empty DataSet, so the caller never gets part of the
        ' result.
        If tbCabec.Columns.Count = 0 Then Return ds
        Dim wn_codvenda As Integer = 0
        ' With no matching sale the code stays 0, and the items are read for sale code 0.
        If tbCabec.Rows.Count > 0 Then wn_codvenda = tbCabec.Rows(0)("codigo")
        Dim tbItens As DataTable = wsb_consulta(wn_registro, "itens", "select marca.descricao as marca_descricao,modelo.descricao as modelo_descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao,venda_item.qtde,venda_item.precoliquido,venda_item.desconto_v,venda_item.precopadrao,venda_item.precocusto from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo left join marca on modelo.cod_marca=marca.codigo left join tamanho on produto.cod_tamanho=tamanho.codigo where venda_item.cod_venda=@pcod_venda",
                                                "pcod_venda", wn_codvenda)
        If tbItens.Columns.Count = 0 Then Return ds
        ' Tables are added only after both reads succeeded, so the caller gets cabec and itens
        ' together or neither.
        ds.Tables.Add(tbCabec)
        ds.Tables.Add(tbItens)
        Return ds
    End Function
#End Region

#Region "modelos"
    ' The lookup tables of the models screens: marca, categoria, subcategoria, genero, colecao, grupo, cor, fornecedor, lojas, unidade, grade, tamanho.
    Public Function frmModelos_CarregaBasico(ByVal wn_registro As Integer, ByVal wn_tipo As Integer) As DataSet
        Dim ds As New DataSet
        Dim wc_consultas(,) As String = {{"marca", "select * from marca order by descricao"},
                                         {"categoria", "select * from categoria order by descricao"},
                                         {"subcategoria", "select * from subcategoria order by descricao"},
                                         {"genero", "select * from genero order by descricao"},
                                         {"colecao", "select * from colecao order by descricao"},
                                         {"grupo", "select * from grupo order by descricao"},
                                         {"cor", "select * from cor order by descricao"},
                                         {"fornecedor", "select * from fornecedor order by fantasia"},
                                         {"lojas", "select * from loja where ativo=1 order by codigo"},
                                         {"unidade", "select * from unidade order by descricao"},
                                         {"grade", "select * from grade order by descricao"},
                                         {"tamanho", "select * from tamanho order by ordem"}}
        ' Each table is read on its own connection in the order listed. The first failure throws
        ' away everything read so far and returns an empty DataSet, so the screen gets all twelve
        ' tables or none. Only active stores are listed.
        For i As Integer = 0 To wc_consultas.GetLength(0) - 1
            Dim tb As DataTable = wsb_consulta(wn_registro, wc_consultas(i, 0), wc_consultas(i, 1))
            If tb.Columns.Count = 0 Then Return New DataSet
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function

    Public Function frmModelos_ativa_inativa_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wl_status As Boolean, ByVal tblojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Activating or deactivating a model is queued as an
                                           ' update (U) for the stores in tblojas, in the same
                                           ' transaction.
                                           wsb_exec(cm, "update modelo set ativo=@pativo where codigo=@pcodigo", "pativo", wl_status, "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "modelo", wn_codigo, "U", tblojas)
                                       End Sub)
    End Function

    ' Deletes the model with its products and colours, queuing each deletion for the stores.
    Public Function frmModelos_excluir_modelo(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbProdutos As DataTable, ByVal tbModeloCor As DataTable, ByVal tblojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Products go first, then each colour's price history
                                           ' and the colour itself, then the model. Each row is
                                           ' deleted before the row its code column points to, and
                                           ' every product, colour and model deletion is queued as
                                           ' D for the stores.
                                           For Each dr As DataRow In tbProdutos.Rows
                                               wsb_exec(cm, "delete from produto where codigo=@pcodigo", "pcodigo", CInt(dr("codigo")))
                                               wsb_atualiza_lojas(cm, "produto", dr("codigo"), "D", tblojas)
                                           Next
                                           For Each dr As DataRow In tbModeloCor.Rows
                                               ' The colour's price history is deleted but not
                                               ' queued, unlike products, colours and the model.
                                               wsb_exec(cm, "delete from evolucaopreco where cod_modelocor=@pcodigo", "pcodigo", CInt(dr("codigo")))
                                               wsb_exec(cm, "delete from modelo_cor where codigo=@pcodigo", "pcodigo", CInt(dr("codigo")))
                                               wsb_atualiza_lojas(cm, "modelo_cor", dr("codigo"), "D", tblojas)
                                           Next
                                           wsb_exec(cm, "delete from modelo where codigo=@pcodigo", "pcodigo", wn_codigo)
                                           wsb_atualiza_lojas(cm, "modelo", wn_codigo, "D", tblojas)
                                       End Sub)
    End Function
    ' Shortage report of the models in tbModelo (codigo): tables modelos (per colour; per model when wn_tipo is 2, Agrupar), tamanhos (of each model) and estoque
    ' (codmodelo, codmodelocor, codtamanho, quantidade) in the store (0 all stores); wn_negativos 1 (Ignorar Estoque Negativo: Sim) counts negative stock as zero.
    Public Function frmModelos_CarregaRelatorioFaltasNovo(ByVal wn_registro As Integer, ByVal wn_tipo As Integer, ByVal wn_negativos As Integer, ByVal wn_codloja As Integer, ByVal tbModelo As DataTable) As DataSet
        Dim ds As New DataSet
        ' Type 2 groups by model: the queries below then drop the colour, and codmodelocor is 0 in
        ' both modelos and estoque, so the two tables still share the same key.
        Dim wl_agrupar As Boolean = (wn_tipo = 2)
        ' With wn_negativos 1, negative stock counts as zero in the sum. For example, stores with
        ' -2 and 5 give 5 instead of 3.
        Dim wc_qtde As String = If(wn_negativos = 1, "sum(case when estoque.qtde>0 then estoque.qtde else 0 end)", "sum(estoque.qtde)")
        ' The three queries are stored as name, SQL pairs. Each filters by one model through
        ' @pcod_modelo, and estoque also by store, where 0 matches every store.
        Dim wc_consultas() As String = {
            "modelos", "select " & If(wl_agrupar, "distinct modelo.codigo as codmodelo,0 as codmodelocor,'' as cor_aux", "modelo.codigo as codmodelo,modelo_cor.codigo as codmodelocor,modelo_cor.cor_aux") & ",modelo.descricao as descricao_modelo,marca.descricao as descricao_marca,categoria.descricao as descricao_categoria,genero.descricao as descricao_genero from modelo inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo left join marca on modelo.cod_marca=marca.codigo left join categoria on modelo.cod_categoria=categoria.codigo left join genero on modelo.cod_genero=genero.codigo where modelo.codigo=@pcod_modelo" & If(wl_agrupar, "", " order by modelo_cor.cor_aux"),
            "tamanhos", "select distinct modelo_cor.cod_modelo as codmodelo,tamanho.codigo as codtamanho,tamanho.descricao as descricao_tamanho,tamanho.ordem from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo where modelo_cor.cod_modelo=@pcod_modelo order by tamanho.ordem",
            "estoque", "select modelo_cor.cod_modelo as codmodelo," & If(wl_agrupar, "0", "modelo_cor.codigo") & " as codmodelocor,produto.cod_tamanho as codtamanho," & wc_qtde & " as quantidade from estoque inner join produto on estoque.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where modelo_cor.cod_modelo=@pcod_modelo and (@pcod_loja=0 or estoque.cod_loja=@pcod_loja) group by modelo_cor.cod_modelo," & If(wl_agrupar, "", "modelo_cor.codigo,") & "produto.cod_tamanho"}
        For i As Integer = 0 To wc_consultas.Length - 2 Step 2
            ' First each query runs with its model filter replaced by 1=0. That returns the
            ' columns and no rows, so every table has its schema even when tbModelo is empty.
            Dim tb As DataTable = wsb_consulta(wn_registro, wc_consultas(i), wc_consultas(i + 1).Replace("where modelo.codigo=@pcod_modelo", "where 1=0").Replace("where modelo_cor.cod_modelo=@pcod_modelo", "where 1=0"), "pcod_modelo", 0, "pcod_loja", wn_codloja)
            If tb.Columns.Count = 0 Then Return New DataSet
            For Each dr As DataRow In tbModelo.Rows
                ' Then each model in tbModelo is read with the real filter and merged into that
                ' table. A single failed read anywhere returns an empty DataSet.
                Dim tbm As DataTable = wsb_consulta(wn_registro, wc_consultas(i), wc_consultas(i + 1), "pcod_modelo", CInt(dr("codigo")), "pcod_loja", wn_codloja)
                If tbm.Columns.Count = 0 Then Return New DataSet
                tb.Merge(tbm)
            Next
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function
#End Region

#Region "preços e códigos"
    ' Records a price change of a colour of a model in evolucaopreco.
    Private Sub wsb_evolucao_preco(cm As SqlCommand, wn_codmodelocor As Integer, wn_tipo As Integer, wn_usuario As Integer)
        ' Copies the prices that modelo_cor holds at that moment, so it must run after the price
        ' updates to record the new values. Callers pass tipo 1 for a price confirmation and 2 for
        ' a cost change, and the date is Today.
        wsb_exec(cm, "insert into evolucaopreco (cod_modelocor,cod_tipo,cod_usuario,dataaltera,precocusto,precovenda) select codigo,@pcod_tipo,@pcod_usuario,@pdata,precocusto,precovenda from modelo_cor where codigo=@pcodigo",
                 "pcod_tipo", wn_tipo, "pcod_usuario", wn_usuario, "pdata", Today, "pcodigo", wn_codmodelocor)
    End Sub

    ' tbProdutos: codigo (modelo_cor), precovenda, precocusto, cod_usuario, and where the screen has them precovendainicial, precoparcelado.
    Public Function frmConsultaPreco_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tblojas As DataTable, ByVal wl_atualizarprecopedidocompra As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Sale price and cost are always written. The
                                               ' parcelled price columns are written only when the
                                               ' screen's table has precoparcelado, and that table
                                               ' must then also have precovendainicial.
                                               wsb_exec(cm, "update modelo_cor set precovenda=@pprecovenda,precocusto=@pprecocusto where codigo=@pcodigo", "pprecovenda", dr("precovenda"), "pprecocusto", dr("precocusto"), "pcodigo", dr("codigo"))
                                               If tbProdutos.Columns.Contains("precoparcelado") Then
                                                   wsb_exec(cm, "update modelo_cor set precovendainicial=@pprecovendainicial,precoparcelado=@pprecoparcelado where codigo=@pcodigo", "pprecovendainicial", dr("precovendainicial"), "pprecoparcelado", dr("precoparcelado"), "pcodigo", dr("codigo"))
                                               End If
                                               If wl_atualizarprecopedidocompra Then
                                                   ' Only purchase order items that still have a
                                                   ' balance (saldo above 0) take the new sale price.
                                                   ' Fully received items keep the price they had.
                                                   wsb_exec(cm, "update pedcompra_item set precovenda=@pprecovenda where cod_modelocor=@pcodigo and saldo>0", "pprecovenda", dr("precovenda"), "pcodigo", dr("codigo"))
                                               End If
                                               ' The history is written after all updates of this
                                               ' colour, so it records the final prices, and then
                                               ' the colour is queued as U.
                                               wsb_evolucao_preco(cm, dr("codigo"), 1, dr("cod_usuario"))
                                               wsb_atualiza_lojas(cm, "modelo_cor", dr("codigo"), "U", tblojas)
                                           Next
                                       End Sub)
    End Function

    Public Function frmAlteracaoPrecoMassivo(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tblojas As DataTable, ByVal wl_atualizarprecopedidocompra As Boolean) As DataTable
        ' Runs exactly the same save as frmConciliacao's price confirmation,
        ' frmConsultaPreco_Confirma, with the same tables and flag.
        Return frmConsultaPreco_Confirma(wn_registro, tbProdutos, tblojas, wl_atualizarprecopedidocompra)
    End Function

    ' tbModeloCor: codigo, precocusto, precovenda, cod_usuario.
    Public Function frmAlterarCusto_Confirma(ByVal wn_registro As Integer, ByVal tbModeloCor As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbModeloCor.Rows
                                               ' Only the cost is written, even though the table
                                               ' also carries precovenda. No store is queued, while
                                               ' the history row (type 2) records the resulting
                                               ' prices.
                                               wsb_exec(cm, "update modelo_cor set precocusto=@pprecocusto where codigo=@pcodigo", "pprecocusto", dr("precocusto"), "pcodigo", dr("codigo"))
                                               wsb_evolucao_preco(cm, dr("codigo"), 2, dr("cod_usuario"))
                                           Next
                                       End Sub)
    End Function

    Public Function frmAlteraPrecoAtacado_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tblojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Wholesale price per colour, each queued as U for
                                               ' the stores in tblojas.
                                               wsb_exec(cm, "update modelo_cor set precoatacado=@pprecoatacado where codigo=@pcodigo", "pprecoatacado", dr("precoatacado"), "pcodigo", dr("codigo"))
                                               wsb_atualiza_lojas(cm, "modelo_cor", dr("codigo"), "U", tblojas)
                                           Next
                                       End Sub)
    End Function

    Public Function frmAlteraUltimoRecebimento_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Only the last receipt date changes. Nothing is
                                               ' queued and no price history is written.
                                               wsb_exec(cm, "update modelo_cor set dtrecebeult=@pdtrecebeult where codigo=@pcodigo", "pdtrecebeult", dr("dtrecebeult"), "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' Store prices: tbProdutos cod_modelocor, cod_loja, precoloja replace those of the colours in tbModeloCor.
    Public Function frmPrecoPorLoja_Salvar(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tblojas As DataTable, ByVal tbModeloCor As DataTable, ByVal wn_codmodelo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbModeloCor.Rows
                                               ' All store prices of each colour listed in
                                               ' tbModeloCor are removed first, read from its
                                               ' cod_modelocor column. So a store that has no row
                                               ' in tbProdutos ends up with no store price for that
                                               ' colour.
                                               wsb_exec(cm, "delete from preco_loja where cod_modelocor=@pcod_modelocor", "pcod_modelocor", dr("cod_modelocor"))
                                           Next
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Inserts run after all deletes, so a colour present
                                               ' in both tables keeps exactly the rows of
                                               ' tbProdutos.
                                               wsb_exec(cm, "insert into preco_loja (cod_loja,cod_modelocor,precoloja) values (@pcod_loja,@pcod_modelocor,@pprecoloja)", "pcod_loja", dr("cod_loja"), "pcod_modelocor", dr("cod_modelocor"), "pprecoloja", dr("precoloja"))
                                           Next
                                           For Each dr As DataRow In tbModeloCor.Rows
                                               ' Each colour is queued once, after its prices are
                                               ' written, even when it has prices for several
                                               ' stores.
                                               wsb_atualiza_lojas(cm, "modelo_cor", dr("cod_modelocor"), "U", tblojas)
                                           Next
                                       End Sub)
    End Function

    ' tbProdutos: cod_modelo, cod_modelocor, precoloja, set for every store in tblojas.
    Public Function frmPrecoPorLojaGeral_Salvar(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tblojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               For Each dl As DataRow In tblojas.Rows
                                                   ' For each product and store the old price row is
                                                   ' removed and the new one inserted, so the pair ends
                                                   ' with exactly one row. Stores outside tblojas keep
                                                   ' theirs. For example, 2 products and 3 stores give
                                                   ' 6 deletes and 6 inserts.
                                                   wsb_exec(cm, "delete from preco_loja where cod_modelocor=@pcod_modelocor and cod_loja=@pcod_loja", "pcod_modelocor", dr("cod_modelocor"), "pcod_loja", dl("codigo"))
                                                   wsb_exec(cm, "insert into preco_loja (cod_loja,cod_modelocor,precoloja) values (@pcod_loja,@pcod_modelocor,@pprecoloja)", "pcod_loja", dl("codigo"), "pcod_modelocor", dr("cod_modelocor"), "pprecoloja", dr("precoloja"))
                                               Next
                                               wsb_atualiza_lojas(cm, "modelo_cor", dr("cod_modelocor"), "U", tblojas)
                                           Next
                                       End Sub)
    End Function

    ' wc_tipoatribuir "B" sets the bar code, "P" the old own code. A code already on another product gives vf False with codigo 1.
    Public Function frmAtribuirCodBarrasManutencao_Confirma(ByVal wn_registro As Integer, ByVal wc_codbarras_codproprio As String, ByVal wn_codigoproduto As Integer, ByVal wc_tipoatribuir As String, ByVal tbLojas As DataTable) As DataTable
        ' The column name comes from two fixed names, so wc_tipoatribuir only chooses between
        ' them: B picks codbarras, and any other value picks codproprio.
        Dim wc_campo As String = If(wc_tipoatribuir = "B", "codbarras", "codproprio")
        Dim wl_duplicado As Boolean = False
        ' wl_duplicado is set inside the lambda and read after the save. This lets the caller tell
        ' a duplicate (vf False, codigo 1) from any other failure (vf False, codigo 0).
        Dim tb As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                                          ' The product being changed is left out of the
                                                          ' count, so saving the code it already has is
                                                          ' accepted.
                                                          If CInt(wsb_escalar(cm, "select count(*) from produto where " & wc_campo & "=@pcodigo and codigo<>@pproduto", "pcodigo", wc_codbarras_codproprio, "pproduto", wn_codigoproduto)) > 0 Then
                                                              wl_duplicado = True
                                                              Throw New Exception("Código " & wc_codbarras_codproprio & " já utilizado em outro produto.")
                                                          End If
                                                          wsb_exec(cm, "update produto set " & wc_campo & "=@pcodigo where codigo=@pproduto", "pcodigo", wc_codbarras_codproprio, "pproduto", wn_codigoproduto)
                                                          wsb_atualiza_lojas(cm, "produto", wn_codigoproduto, "U", tbLojas)
                                                      End Sub)
        If wl_duplicado Then tb.Rows(0)("codigo") = 1
        Return tb
    End Function

    Public Function frmAtribuirCodProprio_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Own codes are written one product at a time, each
                                               ' queued as U. Nothing here checks for duplicates.
                                               wsb_exec(cm, "update produto set codproprio=@pcodproprio where codigo=@pcodigo", "pcodproprio", dr("codproprio"), "pcodigo", dr("codigo"))
                                               wsb_atualiza_lojas(cm, "produto", dr("codigo"), "U", tbLojas)
                                           Next
                                       End Sub)
    End Function

    Public Function frmAtribuirEAN_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' The value comes from the codEAN column. A separate
                                               ' check, frmAtribuirEAN_VerificarDuplicidade, looks
                                               ' for duplicates and should run first.
                                               wsb_exec(cm, "update produto set codean=@pcodean where codigo=@pcodigo", "pcodean", dr("codEAN"), "pcodigo", dr("codigo"))
                                               wsb_atualiza_lojas(cm, "produto", dr("codigo"), "U", tbLojas)
                                           Next
                                       End Sub)
    End Function

    ' vf False names the first EAN that another product already has.
    Public Function frmAtribuirEAN_VerificarDuplicidade(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        ' The check runs inside a save transaction only to reuse the helpers. It writes nothing,
        ' so the commit changes nothing, and vf tells whether every EAN is free.
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' Blank EANs are skipped, so clearing a code never
                                               ' counts as a duplicate.
                                               If Trim(dr("codEAN").ToString) = "" Then Continue For
                                               If CInt(wsb_escalar(cm, "select count(*) from produto where codean=@pcodean and codigo<>@pcodigo", "pcodean", dr("codEAN"), "pcodigo", dr("codigo"))) > 0 Then
                                                   ' The first duplicate found stops the loop, so only
                                                   ' one EAN is reported even when several clash.
                                                   Throw New Exception("Código EAN " & dr("codEAN") & " já cadastrado em outro produto.")
                                               End If
                                           Next
                                       End Sub)
    End Function

    Public Function frmAtribuirSKU_Confirma(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbProdutos.Rows
                                               ' SKUs are written without any store queue or
                                               ' duplicate check.
                                               wsb_exec(cm, "update produto set sku=@psku where codigo=@pcodigo", "psku", dr("sku"), "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function
#End Region

#Region "clientes"
    ' wn_tipofiltro: 1 CPF, 2 CNPJ, 3 part of the name, 4 the last 20 registered.
    Public Function frmClientesCadastro_Filtrar(ByVal wn_registro As Integer, ByVal wn_tipofiltro As Integer, ByVal wc_stringfiltro As String) As DataTable
        Dim wc_sql As String
        Select Case wn_tipofiltro
            ' CPF and CNPJ are compared exactly, so the text must match the stored format.
            Case 1 : wc_sql = "select * from clientes where cpf=@pfiltro order by nome"
            Case 2 : wc_sql = "select * from clientes where cnpj=@pfiltro order by nome"
            ' Option 3 wraps the trimmed text in % for a contains search and returns at most 500
            ' rows. Option 4, and any other value, return the latest 20 by code, and then the
            ' filter parameter is sent but not used.
            Case 3 : wc_sql = "select top 500 * from clientes where nome like @pfiltro order by nome"
                wc_stringfiltro = "%" & Trim(wc_stringfiltro) & "%"
            Case Else : wc_sql = "select top 20 * from clientes order by codigo desc"
        End Select
        Return wsb_consulta(wn_registro, "clientes", wc_sql, "pfiltro", wc_stringfiltro)
    End Function

    ' tbCliente holds one row; codigo 0 inserts a new client. The client's code comes back in codigo.
    Public Function frmClientes_SalvarCadastro(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Only the first row of tbCliente is saved.
                                           Dim dr As DataRow = tbCliente.Rows(0)
                                           Dim wn_codigo As Integer = CInt(dr("codigo"))
                                           Dim wo_par As New List(Of Object)
                                           Dim wc_campos As String = "", wc_valores As String = "", wc_set As String = ""
                                           ' Every column of tbCliente except codigo becomes a
                                           ' field of the same name, so the table's columns must
                                           ' match clientes. For example, columns codigo, nome and
                                           ' cpf build ",nome,cpf", ",@pnome,@pcpf" and
                                           ' ",nome=@pnome,cpf=@pcpf".
                                           For Each dc As DataColumn In tbCliente.Columns
                                               If dc.ColumnName = "codigo" Then Continue For
                                               wc_campos &= "," & dc.ColumnName
                                               wc_valores &= ",@p" & dc.ColumnName
                                               wc_set &= "," & dc.ColumnName & "=@p" & dc.ColumnName
                                               wo_par.Add("p" & dc.ColumnName)
                                               wo_par.Add(dr(dc))
                                           Next
                                           ' A new client also gets the store, user and current
                                           ' time of registration in front of the screen's fields.
                                           ' An update leaves those three untouched.
                                           If wn_codigo = 0 Then
                                               wo_par.AddRange({"pcod_lojacadastro", wn_codigoloja, "pcod_usuariocadastro", wn_codusuario, "pdatacadastro", Now})
                                               wn_codigo = wsb_escalar(cm, "insert into clientes (cod_lojacadastro,cod_usuariocadastro,datacadastro" & wc_campos & ") values (@pcod_lojacadastro,@pcod_usuariocadastro,@pdatacadastro" & wc_valores & "); select cast(scope_identity() as int)", wo_par.ToArray)
                                           Else
                                               wo_par.AddRange({"pcodigo", wn_codigo})
                                               ' Substring(1) drops the leading comma. With codigo
                                               ' as the only column, wc_set is empty, Substring(1)
                                               ' throws and the save rolls back.
                                               wsb_exec(cm, "update clientes set " & wc_set.Substring(1) & " where codigo=@pcodigo", wo_par.ToArray)
                                           End If
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

    ' True when another client already has this mobile number (also when the database cannot be read).
    Public Function frmClientes_VerificarCelularCadastrado(ByVal wn_registro As Integer, ByVal wc_fonecelular As String, ByVal wn_codcliente As Integer) As Boolean
        ' The client's own code is left out, so keeping your own mobile number is not reported. A
        ' new client is checked with code 0.
        Dim tb As DataTable = wsb_consulta(wn_registro, "clientes", "select count(*) as qtde from clientes where fonecelular=@pfonecelular and codigo<>@pcodigo", "pfonecelular", wc_fonecelular, "pcodigo", wn_codcliente)
        If tb.Rows.Count = 0 Then Return True
        Return CInt(tb.Rows(0)("qtde")) > 0
    End Function

    ' Sales of the period split into sales to clients registered in the period, to older clients and without client.
    Private Function wsb_efetividade(wn_registro As Integer, wc_campos As String, wc_grupo As String, wc_filtro As String, wd_inicio As Date, wd_final As Date, wn_loja As Integer) As DataTable
        ' The sale window is from start to the day after the end, with <, so the whole final day
        ' counts. A linked client is new when registered in that same window. Registered before
        ' it, after it or with no date counts as old, and a sale with no matching client counts as
        ' without link. So qtdnovo, qtdantigo and qtdsemvinculo always add up to qtdtotalvendas.
        ' pcod_loja is sent even when wc_filtro does not use it.
        Dim tb As DataTable = wsb_consulta(wn_registro, "efetividadecadastro",
            "select " & wc_campos & ",count(venda_cabec.codigo) as qtdtotalvendas," &
            "sum(case when clientes.codigo is not null and clientes.datacadastro>=@pinicio and clientes.datacadastro<@pfinal then 1 else 0 end) as qtdnovo," &
            "sum(case when clientes.codigo is not null and (clientes.datacadastro is null or clientes.datacadastro<@pinicio or clientes.datacadastro>=@pfinal) then 1 else 0 end) as qtdantigo," &
            "sum(case when clientes.codigo is null then 1 else 0 end) as qtdsemvinculo " &
            "from venda_cabec inner join loja on venda_cabec.cod_loja=loja.codigo left join vendedor on venda_cabec.cod_vendedor=vendedor.codigo left join clientes on venda_cabec.codcliente=clientes.codigo " &
            "where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<@pfinal" & wc_filtro & " group by " & wc_grupo,
            "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pcod_loja", wn_loja)
        ' A failed read is returned as it is, with no columns, before the percentage columns are
        ' added.
        If tb.Columns.Count = 0 Then Return tb
        tb.Columns.Add("pernovos", GetType(Decimal))
        tb.Columns.Add("pergeral", GetType(Decimal))
        tb.Columns.Add("persemvinculo", GetType(Decimal))
        For Each dr As DataRow In tb.Rows
            Dim wn_total As Decimal = CDec(dr("qtdtotalvendas"))
            ' A total of 0 is replaced by 1 only so the division cannot fail. The percentages are
            ' then 0.
            If wn_total = 0 Then wn_total = 1
            ' Percentages of the group total, rounded to 2 places. For example, 8 sales with 2
            ' new, 3 old and 3 without a client give pernovos 25, pergeral 62.5 and persemvinculo
            ' 37.5.
            dr("pernovos") = Math.Round(CDec(dr("qtdnovo")) * 100 / wn_total, 2)
            dr("pergeral") = Math.Round((CDec(dr("qtdnovo")) + CDec(dr("qtdantigo"))) * 100 / wn_total, 2)
            dr("persemvinculo") = Math.Round(CDec(dr("qtdsemvinculo")) * 100 / wn_total, 2)
        Next
        ' AcceptChanges makes the computed values the original ones, so the table is returned with
        ' unchanged rows.
        tb.AcceptChanges()
        Return tb
    End Function

    Public Function frmClientes_EfetividadeCadastro(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' Grouped per store across all stores. Store 0 is sent but no store filter is added.
        Return wsb_efetividade(wn_registro, "loja.codigo as cod_loja,loja.fantasia", "loja.codigo,loja.fantasia", "", wd_inicio, wd_final, 0)
    End Function

    Public Function frmClientes_EfetividadeCadastroVendedor(ByVal wn_registro As Integer, ByVal wn_loja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataTable
        ' Grouped per seller within one store. Sales with no seller fall into a NULL group with an
        ' empty description.
        Return wsb_efetividade(wn_registro, "venda_cabec.cod_vendedor,isnull(vendedor.descricao,'') as descricao", "venda_cabec.cod_vendedor,vendedor.descricao", " and venda_cabec.cod_loja=@pcod_loja", wd_inicio, wd_final, wn_loja)
    End Function
#End Region

#Region "comissões e funcionários"
    ' The same commission base for every active store.
    Public Function frmComissoesBasicoSalvarTodas(ByVal wn_registro As Integer, ByVal wn_piso As Single, ByVal wn_comissao As Single, ByVal wn_tipo As Integer, ByVal wn_base As Integer, ByVal wn_pa As Integer, ByVal wn_tm As Integer, ByVal wn_pecas As Integer, ByVal wn_atendimentos As Integer, ByVal wn_codloja As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Active stores that have no commission row yet get one
                                           ' first, so the update below reaches every active
                                           ' store. Inactive stores keep their settings.
                                           wsb_exec(cm, "insert into loja_configcomissao (cod_loja) select codigo from loja where ativo=1 and codigo not in (select cod_loja from loja_configcomissao where cod_loja is not null)")
                                           wsb_exec(cm, "update loja_configcomissao set pisosalarial=@ppiso,comissaopadrao=@pcomissao,calc_tipo=@ptipo,calc_base=@pbase,calc_pa=@ppa,calc_tm=@ptm,calc_pecas=@ppecas,calc_atende=@patende where cod_loja in (select codigo from loja where ativo=1)",
                                                    "ppiso", wn_piso, "pcomissao", wn_comissao, "ptipo", wn_tipo, "pbase", wn_base, "ppa", wn_pa, "ptm", wn_tm, "ppecas", wn_pecas, "patende", wn_atendimentos)
                                       End Sub)
    End Function

    ' wc_tabela is one of the prize tables (loja_pecas, loja_pa...): rows cod_loja, faixa, premio, premioespecial.
    Private Sub wsb_premios_loja(cm As SqlCommand, wc_tabela As String, wn_codloja As Integer, tbPremios As DataTable)
        ' The store's prize rows are replaced as a whole: deleted first, then inserted from
        ' tbPremios. The table name goes through identificador_sql before it is placed in the
        ' text, since a table name cannot be a parameter.
        wsb_exec(cm, "delete from " & identificador_sql(wc_tabela) & " where cod_loja=@pcod_loja", "pcod_loja", wn_codloja)
        For Each dr As DataRow In tbPremios.Rows
            ' Rows marked deleted on the screen are skipped. They are not wanted, and reading the
            ' fields of a deleted DataRow would throw.
            If dr.RowState = DataRowState.Deleted Then Continue For
            wsb_exec(cm, "insert into " & identificador_sql(wc_tabela) & " (cod_loja,faixa,premio,premioespecial) values (@pcod_loja,@pfaixa,@ppremio,@ppremioespecial)",
                     "pcod_loja", wn_codloja, "pfaixa", dr("faixa"), "ppremio", dr("premio"), "ppremioespecial", dr("premioespecial"))
        Next
    End Sub

    Public Function frmComissoesTabelaPremioSalvar(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal wn_codloja As Integer, ByVal tbPremios As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr) wsb_premios_loja(cm, wc_tabela, wn_codloja, tbPremios))
    End Function

    Public Function frmComissoesTabelaPremioSalvarTodas(ByVal wn_registro As Integer, ByVal wc_tabela As String, ByVal tbPremios As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Active stores are read inside the same transaction,
                                           ' and each gets the full tbPremios. One failing store
                                           ' rolls back every store.
                                           For Each dl As DataRow In wsb_tabela(cm, "lojas", "select codigo from loja where ativo=1").Rows
                                               wsb_premios_loja(cm, wc_tabela, dl("codigo"), tbPremios)
                                           Next
                                       End Sub)
    End Function

    Public Function frmFuncFeriadoIncluir(ByVal wn_registro As Integer, ByVal wd_dtferiado As Date, ByVal wc_descricao As String, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The holiday code is the highest existing code plus
                                           ' one, read in this transaction. Codes up to 11 give
                                           ' 12, and an empty table gives 1.
                                           Dim wn_codigo As Integer = CInt(wsb_escalar(cm, "select isnull(max(codigo),0)+1 from func_feriadocab"))
                                           wsb_exec(cm, "insert into func_feriadocab (codigo,dtferiado,descricao) values (@pcodigo,@pdtferiado,@pdescricao)", "pcodigo", wn_codigo, "pdtferiado", wd_dtferiado.Date, "pdescricao", wc_descricao)
                                           For Each dl As DataRow In tbLojas.Rows
                                               ' One detail row per store in tbLojas. An empty list
                                               ' leaves the holiday attached to no store.
                                               wsb_exec(cm, "insert into func_feriadodet (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)", "pcod_cabec", wn_codigo, "pcod_loja", dl("codigo"))
                                           Next
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

    ' The stores of the holiday become those in tbLojas.
    Public Function frmFuncFeriadoLoja(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The stores of the holiday are replaced: all detail
                                           ' rows are deleted, then one is inserted per store in
                                           ' tbLojas.
                                           wsb_exec(cm, "delete from func_feriadodet where cod_cabec=@pcod_cabec", "pcod_cabec", wn_codigo)
                                           For Each dl As DataRow In tbLojas.Rows
                                               wsb_exec(cm, "insert into func_feriadodet (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)", "pcod_cabec", wn_codigo, "pcod_loja", dl("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' The employees working in the store, with the overtime already entered for the day.
    Public Function frmFuncLancaHoraExtra(ByVal wn_registro As Integer, ByVal wd_dthrextra As Date, ByVal wn_loja As Integer) As DataTable
        ' The left join keeps employees with no overtime that day, who come back with minutos 0.
        ' Only employees working in the store with no dismissal date are listed, ordered by name.
        Return wsb_consulta(wn_registro, "func_hrextra", "select func_cadastro.codigo,func_cadastro.nome,isnull(func_cadastro.limitehoraextra,0) as limitehoraextra,func_hrextra.hrm1,func_hrextra.hrm2,func_hrextra.hrt1,func_hrextra.hrt2,isnull(func_hrextra.minutos,0) as minutos from func_cadastro left join func_hrextra on (func_hrextra.codfunc=func_cadastro.codigo and func_hrextra.dthrextra=@pdata) where func_cadastro.cod_lojatrabalho=@pcod_loja and func_cadastro.demissao is null order by func_cadastro.nome",
                            "pdata", wd_dthrextra.Date, "pcod_loja", wn_loja)
    End Function

    Public Function frmFuncHoraExtraManutencao(ByVal wn_registro As Integer, ByVal wn_codfunc As Integer, ByVal wd_data As Date, ByVal wc_h1 As String, ByVal wc_h2 As String, ByVal wc_h3 As String, ByVal wc_h4 As String, ByVal wn_minutos As Integer, ByVal wn_coef As Single, ByVal wl_excluir As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Deleting first makes each save replace that
                                           ' employee's entry for that day. With wl_excluir only
                                           ' the delete runs.
                                           wsb_exec(cm, "delete from func_hrextra where codfunc=@pcodfunc and dthrextra=@pdata", "pcodfunc", wn_codfunc, "pdata", wd_data.Date)
                                           If Not wl_excluir Then
                                               wsb_exec(cm, "insert into func_hrextra (codfunc,dthrextra,hrm1,hrm2,hrt1,hrt2,minutos,coef) values (@pcodfunc,@pdata,@phrm1,@phrm2,@phrt1,@phrt2,@pminutos,@pcoef)",
                                                        "pcodfunc", wn_codfunc, "pdata", wd_data.Date, "phrm1", wc_h1, "phrm2", wc_h2, "phrt1", wc_h3, "phrt2", wc_h4, "pminutos", wn_minutos, "pcoef", wn_coef)
                                           End If
                                       End Sub)
    End Function

    ' wn_status and wn_loja 0 mean all; wc_nome filters by part of the name.
    Public Function frmFuncLista(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal wn_loja As Integer, ByVal wc_nome As String) As DataTable
        Dim wc_sql As String = "select * from func_cadastro where 1=1"
        If wn_status <> 0 Then wc_sql &= " and cod_status=@pcod_status"
        If wn_loja <> 0 Then wc_sql &= " and cod_lojatrabalho=@pcod_loja"
        If Trim(wc_nome) <> "" Then wc_sql &= " and nome like @pnome"
        ' pnome is always sent wrapped in %, but it is used only when the trimmed name is not
        ' blank.
        Return wsb_consulta(wn_registro, "func_cadastro", wc_sql & " order by nome", "pcod_status", wn_status, "pcod_loja", wn_loja, "pnome", "%" & Trim(wc_nome) & "%")
    End Function

    ' Deletes the employee's entry together with the bill it created in accounts payable.
    Public Function frmFuncionaroPD_Excluir(ByVal wn_registro As Integer, ByVal wn_chave As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The titles go first because the subquery finds them
                                           ' through cp_nota, which must still exist. Then the
                                           ' notes and finally the entry are deleted.
                                           wsb_exec(cm, "delete from cp_titulo where cod_nota in (select codigo from cp_nota where cod_funcpdfuncionario=@pchave)", "pchave", wn_chave)
                                           wsb_exec(cm, "delete from cp_nota where cod_funcpdfuncionario=@pchave", "pchave", wn_chave)
                                           wsb_exec(cm, "delete from func_pdfuncionario where chave=@pchave", "pchave", wn_chave)
                                       End Sub)
    End Function

    Public Function frmFundPD_Alterar_Verba_CPnota(ByVal wn_registro As Integer, ByVal wn_chave As Integer, ByVal wn_codpd As Integer, ByVal wd_emissao As Date, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_obs As String, ByVal wn_codigocpnota As Integer, ByVal wn_codgrupo As Integer, ByVal wn_codsubgrupo As Integer, ByVal wn_codlocal As Integer, ByVal wn_codformapagto As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_exec(cm, "update func_pdfuncionario set cod_pd=@pcod_pd,emissao=@pemissao,vencimento=@pvencimento,valor=@pvalor,obs=@pobs where chave=@pchave",
                                                    "pcod_pd", wn_codpd, "pemissao", wd_emissao.Date, "pvencimento", wd_vencimento.Date, "pvalor", wn_valor, "pobs", wc_obs, "pchave", wn_chave)
                                           ' With bill code 0 only the entry itself changes.
                                           ' Otherwise the bill takes the value as both gross and
                                           ' net, and every title of the bill takes the same due
                                           ' date, value, place and payment method.
                                           If wn_codigocpnota <> 0 Then
                                               wsb_exec(cm, "update cp_nota set cod_grupo=@pcod_grupo,cod_subgrupo=@pcod_subgrupo,dtemissao=@pemissao,vlbruto=@pvalor,vlliquido=@pvalor,obs=@pobs where codigo=@pcodigo",
                                                        "pcod_grupo", wn_codgrupo, "pcod_subgrupo", wn_codsubgrupo, "pemissao", wd_emissao.Date, "pvalor", wn_valor, "pobs", wc_obs, "pcodigo", wn_codigocpnota)
                                               wsb_exec(cm, "update cp_titulo set cod_local=@pcod_local,cod_formapagto=@pcod_formapagto,dtvencimento=@pvencimento,vloriginal=@pvalor where cod_nota=@pcodigo",
                                                        "pcod_local", wn_codlocal, "pcod_formapagto", wn_codformapagto, "pvencimento", wd_vencimento.Date, "pvalor", wn_valor, "pcodigo", wn_codigocpnota)
                                           End If
                                       End Sub)
    End Function
#End Region

#Region "folha, ficha e cadastros de apoio"
    ' Payslips of the month for the employees in tbListaFuncionarios (codfunc): tables rptReciboCab and rptReciboDet.
    Public Function frmFolhaCarregaImpressaoRecibo(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbListaFuncionarios As DataTable) As DataSet
        Dim ds As New DataSet
        Dim tbCab As New DataTable("rptReciboCab")
        Dim tbDet As New DataTable("rptReciboDet")
        ' Two reads per employee, one for the payslip header and one for its lines, each on its
        ' own connection.
        For Each dr As DataRow In tbListaFuncionarios.Rows
            Dim tb1 As DataTable = wsb_consulta(wn_registro, "rptReciboCab", "select codigo as codfunc,nome,cpf,tipologradouro,logradouro,numero,bairro,cidade,estado,cep,'' as mesano,'' as endereco,cast(0 as decimal(18,2)) as totc,cast(0 as decimal(18,2)) as totd,cast(0 as decimal(18,2)) as liquido from func_cadastro where codigo=@pcodigo", "pcodigo", CInt(dr("codfunc")))
            Dim tb2 As DataTable = wsb_consulta(wn_registro, "rptReciboDet", "select func_pdfuncionario.codfunc,func_pd.descricao as descricaopd,isnull(func_pdfuncionario.obs,'') as obs,cast('' as varchar(100)) as descricao,func_pd.pd,isnull(func_pd.idfolha,0) as idFolha,func_pdfuncionario.valor,cast(0 as decimal(18,2)) as valord,cast(0 as decimal(18,2)) as valorc from func_pdfuncionario inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo where func_pdfuncionario.codfunc=@pcodigo and func_pdfuncionario.tiporecibo=@ptiporecibo and func_pdfuncionario.mesref=@pmes and func_pdfuncionario.anoref=@pano order by func_pd.pd desc,func_pd.descricao",
                                                   "pcodigo", CInt(dr("codfunc")), "ptiporecibo", wn_tiporecibo, "pmes", wn_mes, "pano", wn_ano)
            ' Any failed read returns ds before any table was added, so the caller gets an empty
            ' DataSet.
            If tb1.Columns.Count = 0 Or tb2.Columns.Count = 0 Then Return ds
            ' Merging into a table with no columns first copies the schema, so the first employee
            ' defines the columns of both report tables.
            tbCab.Merge(tb1)
            tbDet.Merge(tb2)
        Next
        ' With an empty employee list nothing was merged, so the report tables are built from
        ' queries that return the same columns and no rows.
        If tbCab.Columns.Count = 0 Then tbCab = wsb_consulta(wn_registro, "rptReciboCab", "select codigo as codfunc,nome,cpf,tipologradouro,logradouro,numero,bairro,cidade,estado,cep,'' as mesano,'' as endereco,cast(0 as decimal(18,2)) as totc,cast(0 as decimal(18,2)) as totd,cast(0 as decimal(18,2)) as liquido from func_cadastro where 1=0")
        If tbDet.Columns.Count = 0 Then tbDet = wsb_consulta(wn_registro, "rptReciboDet", "select codfunc,'' as descricaopd,'' as obs,'' as descricao,'' as pd,0 as idFolha,valor,cast(0 as decimal(18,2)) as valord,cast(0 as decimal(18,2)) as valorc from func_pdfuncionario where 1=0")
        If tbCab.Columns.Count = 0 Or tbDet.Columns.Count = 0 Then Return ds
        ds.Tables.Add(tbCab)
        ds.Tables.Add(tbDet)
        Return ds
    End Function

    ' The store's payslips of the month when they were released to it: tables funcionarios and pdfuncionario.
    Public Function frmFolhaCarregaReciboImpressaoLoja(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer) As DataSet
        Dim ds As New DataSet
        ' The release check is not tied to each row. When the store has a release for that type,
        ' month and year, every matching row comes back; otherwise none do.
        ' frmFolhaLiberarRecibosLoja writes that release.
        Dim wc_liberado As String = " and exists (select 1 from func_liberaimpressao where func_liberaimpressao.cod_loja=@pcod_loja and func_liberaimpressao.tiporecibo=@ptiporecibo and func_liberaimpressao.mesref=@pmes and func_liberaimpressao.anoref=@pano)"
        Dim tbFunc As DataTable = wsb_consulta(wn_registro, "funcionarios", "select codigo,nome,cast(0 as decimal(18,2)) as proventos,cast(0 as decimal(18,2)) as descontos,cast(0 as decimal(18,2)) as total from func_cadastro where codigo in (select codfunc from func_pdfuncionario where tiporecibo=@ptiporecibo and mesref=@pmes and anoref=@pano) and cod_lojatrabalho=@pcod_loja" & wc_liberado & " order by nome",
                                               "pcod_loja", wn_codloja, "ptiporecibo", wn_tiporecibo, "pmes", wn_mes, "pano", wn_ano)
        Dim tbPD As DataTable = wsb_consulta(wn_registro, "pdfuncionario", "select func_pdfuncionario.codfunc,func_pd.descricao,func_pd.pd,isnull(func_pd.idfolha,0) as idFolha,func_pdfuncionario.valor from func_pdfuncionario inner join func_pd on func_pdfuncionario.cod_pd=func_pd.codigo inner join func_cadastro on func_pdfuncionario.codfunc=func_cadastro.codigo where func_pdfuncionario.tiporecibo=@ptiporecibo and func_pdfuncionario.mesref=@pmes and func_pdfuncionario.anoref=@pano and func_cadastro.cod_lojatrabalho=@pcod_loja" & wc_liberado,
                                             "pcod_loja", wn_codloja, "ptiporecibo", wn_tiporecibo, "pmes", wn_mes, "pano", wn_ano)
        ' Both tables or neither. A failed read gives an empty DataSet.
        If tbFunc.Columns.Count = 0 Or tbPD.Columns.Count = 0 Then Return ds
        ds.Tables.Add(tbFunc)
        ds.Tables.Add(tbPD)
        Return ds
    End Function

    Public Function frmFolhaLiberarRecibosLoja(ByVal wn_registro As Integer, ByVal wn_tiporecibo As Integer, ByVal wn_mes As Integer, ByVal wn_ano As Integer, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dl As DataRow In tbLojas.Rows
                                               ' Deleting before inserting keeps one release row
                                               ' per store, type, month and year, even when the
                                               ' same release is saved twice.
                                               wsb_exec(cm, "delete from func_liberaimpressao where cod_loja=@pcod_loja and tiporecibo=@ptiporecibo and mesref=@pmes and anoref=@pano", "pcod_loja", dl("codigo"), "ptiporecibo", wn_tiporecibo, "pmes", wn_mes, "pano", wn_ano)
                                               wsb_exec(cm, "insert into func_liberaimpressao (cod_loja,tiporecibo,mesref,anoref) values (@pcod_loja,@ptiporecibo,@pmes,@pano)", "pcod_loja", dl("codigo"), "ptiporecibo", wn_tiporecibo, "pmes", wn_mes, "pano", wn_ano)
                                           Next
                                       End Sub)
    End Function

    Public Function frmFichaFuncionario_carregarficha(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataSet
        Dim ds As New DataSet
        Dim tbFunc As DataTable = wsb_consulta(wn_registro, "func_cadastro", "select * from func_cadastro where codigo=@pcodigo", "pcodigo", wn_codigo)
        Dim tbConta As DataTable = wsb_consulta(wn_registro, "cp_contacorrente", "select * from cp_contacorrente order by descricao")
        ' The employee's seller and photo, which the sheet shows.
        Dim tbVendedor As DataTable = wsb_consulta(wn_registro, "func_vendedor", "select vendedor.codigo,vendedor.descricao from vendedor inner join func_cadastro on func_cadastro.cod_vendedor=vendedor.codigo where func_cadastro.codigo=@pcodigo", "pcodigo", wn_codigo)
        Dim tbFoto As DataTable = wsb_consulta(wn_registro, "func_foto", "select digital_funcionario.codigo,digital_funcionario.extensao from digital_funcionario inner join digital_tipodoc on digital_funcionario.cod_tipodoc=digital_tipodoc.codigo where digital_funcionario.codfunc=@pcodigo and digital_tipodoc.tipofoto='1' and digital_tipodoc.tipo=2 order by digital_funcionario.codigo", "pcodigo", wn_codigo)
        ' The sheet needs all four tables. One failed read returns the DataSet with none of them.
        If tbFunc.Columns.Count = 0 Or tbConta.Columns.Count = 0 Or tbVendedor.Columns.Count = 0 Or tbFoto.Columns.Count = 0 Then Return ds
        ds.Tables.Add(tbFunc)
        ds.Tables.Add(tbConta)
        ds.Tables.Add(tbVendedor)
        ds.Tables.Add(tbFoto)
        Return ds
    End Function

    ' The document type that holds the employees' photo (tipo 2, tipofoto 1); 0 when there is none.
    Public Function frmDigitalFuncionario_CodigoTipoFoto(ByVal wn_registro As Integer) As Integer
        ' A failed read also returns 0, since its table has no rows.
        Dim tb As DataTable = wsb_consulta(wn_registro, "digital_tipodoc", "select top 1 codigo from digital_tipodoc where tipo=2 and tipofoto='1' order by codigo")
        If tb.Rows.Count = 0 Then Return 0
        Return CInt(tb.Rows(0)("codigo"))
    End Function

    Public Function frmFornecedorMarcas_Salvar(ByVal wn_registro As Integer, ByVal wn_codigofornecedor As Integer, ByVal tbMarcas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The supplier's brands are replaced as a whole. Rows
                                           ' marked deleted on the screen are skipped, since their
                                           ' fields cannot be read.
                                           wsb_exec(cm, "delete from fornecedor_marca where cod_fornecedor=@pcod_fornecedor", "pcod_fornecedor", wn_codigofornecedor)
                                           For Each dr As DataRow In tbMarcas.Rows
                                               If dr.RowState = DataRowState.Deleted Then Continue For
                                               wsb_exec(cm, "insert into fornecedor_marca (cod_fornecedor,cod_marca) values (@pcod_fornecedor,@pcod_marca)", "pcod_fornecedor", wn_codigofornecedor, "pcod_marca", dr("cod_marca"))
                                           Next
                                       End Sub)
    End Function

    Public Function frmLogConfigurar_Salvar(ByVal wn_registro As Integer, ByVal tbLogsTipo As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbLogsTipo.Rows
                                               ' Each row sets one log type on or off by its code.
                                               ' Types not in the table keep their flag.
                                               wsb_exec(cm, "update logs_tipo set ativo=@pativo where codigo=@pcodigo", "pativo", dr("ativo"), "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function
#End Region

#Region "licenças e conciliação"
    ' Stores locally the licences that the licence service granted to the store (rows licenca, cod_tipo).
    Public Function frmAtivaLoja_GravaLocal(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal tbListaLicenca As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The store is activated even when the licence list is
                                           ' empty.
                                           wsb_exec(cm, "update loja set ativo=1 where codigo=@pcodigo", "pcodigo", wn_codigoloja)
                                           For Each dr As DataRow In tbListaLicenca.Rows
                                               ' cod_tipo is optional in the licence table. Without
                                               ' that column each licence is stored with a NULL
                                               ' type.
                                               Dim wn_tipo As Object = If(tbListaLicenca.Columns.Contains("cod_tipo"), dr("cod_tipo"), DBNull.Value)
                                               wsb_licenca_local(cm, wn_codigoloja, CStr(dr("licenca")), wn_tipo)
                                           Next
                                       End Sub)
    End Function

    Public Function frmGerenciarLicencas_grava_local_aprovacao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wn_codtipo As Integer) As DataTable
        ' Stores one approved licence through the same routine as store activation, so a licence
        ' saved again replaces its earlier row.
        Return wsb_gravar(wn_registro, Sub(cm, rr) wsb_licenca_local(cm, wn_codigoloja, wc_nlicenca, wn_codtipo))
    End Function

    ' An approved licence is active (status 1) with its serie written as frmGerenciarLicencas_grava_licenca_local does.
    Private Sub wsb_licenca_local(cm As SqlCommand, wn_codigoloja As Integer, wc_licenca As String, wo_codtipo As Object)
        ' Deleting by licence number first means that saving the same licence again, even for
        ' another store, leaves a single row.
        wsb_exec(cm, "delete from licenca where licenca=@plicenca", "plicenca", wc_licenca)
        ' Status is always 1. serie is the licence number encrypted by Senhas.criptografa with a
        ' fixed key.
        wsb_exec(cm, "insert into licenca (cod_loja,licenca,cod_tipo,cod_status,serie) values (@pcod_loja,@plicenca,@pcod_tipo,1,@pserie)",
                 "pcod_loja", wn_codigoloja, "plicenca", wc_licenca, "pcod_tipo", wo_codtipo, "pserie", Senhas.criptografa(wc_licenca, "6971"))
    End Sub

    ' wn_data 1 filters by the reading date (the screen's Leitura), otherwise by the file date; wn_adm 0 means every card administrator.
    Public Function frmConciliacao_carrega_arquivos(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_data As Integer, ByVal wn_adm As Integer) As DataTable
        ' The column name comes from two fixed names. The final date is moved one day on and
        ' compared with <, so the whole final day counts: the 1st to the 31st reads up to, but not
        ' including, midnight of the next day.
        Dim wc_campo As String = If(wn_data = 1, "dtleitura", "dtarquivo")
        Dim wc_sql As String = "select * from co_arquivo where " & wc_campo & ">=@pinicio and " & wc_campo & "<@pfinal"
        If wn_adm <> 0 Then wc_sql &= " and cod_adm=@pcod_adm"
        Return wsb_consulta(wn_registro, "co_arquivo", wc_sql & " order by " & wc_campo & " desc", "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pcod_adm", wn_adm)
    End Function

    ' Transactions of the file by store, in the given status (1 pending, 2 reconciled).
    Public Function frmConciliacao_carrega_detalhes_loja(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codstatus As Integer) As DataTable
        ' Counts and sums per store, ordered by store code, for one file and one status.
        Return wsb_consulta(wn_registro, "detalhes", "select co_transacao.cod_loja,count(co_transacao.codigo) as total,sum(co_transacao.vltransacao) as vltransacao,sum(co_transacao.vlliquido) as vlliquido from co_transacao where co_transacao.cod_arquivo=@pcod_arquivo and co_transacao.cod_status=@pcod_status group by co_transacao.cod_loja order by co_transacao.cod_loja",
                            "pcod_arquivo", wn_codarquivo, "pcod_status", wn_codstatus)
    End Function

    ' Undoes the reconciliation of one sale payment and recounts its file.
    Public Function frmConciliacao_RetirarConciliacao(ByVal wn_registro As Integer, ByVal wn_codigoarquivo As Integer, ByVal wn_codigofinanceiro As Integer, ByVal wn_valor As Single) As DataTable
        Dim tb As DataTable = wsb_gravar(wn_registro, Sub(cm, rr)
                                                          ' The transaction is reset before the payment,
                                                          ' because the subquery reads the payment's
                                                          ' cod_concilia. Swapping the two lines would clear
                                                          ' that link first and leave the transaction
                                                          ' untouched.
                                                          wsb_exec(cm, "update co_transacao set cod_status=1 where codigo in (select cod_concilia from venda_financeiro where codigo=@pcodigo)", "pcodigo", wn_codigofinanceiro)
                                                          wsb_exec(cm, "update venda_financeiro set cod_concilia=null,cod_statusconcilia=1,cod_arquivo=null where codigo=@pcodigo", "pcodigo", wn_codigofinanceiro)
                                                      End Sub)
        ' The file header is recounted in a separate save only after this one succeeded, and its
        ' result replaces tb. If the recount fails, the undo stays committed.
        If tb.Rows(0)("vf") = True Then tb = frmConciliacao_atualiza_cabec_arquivo(wn_registro, wn_codigoarquivo)
        Return tb
    End Function

    Public Function frmConciliacao_acertar_status_transacao(ByVal wn_registro As Integer, ByVal tbLista As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbLista.Rows
                                               ' Each row sets its own status. Transactions not
                                               ' listed keep theirs.
                                               wsb_exec(cm, "update co_transacao set cod_status=@pcod_status where codigo=@pcodigo", "pcod_status", dr("cod_status"), "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' tbAdm: codigo (administrator), estabelecimento; an empty code removes it.
    Public Function frmConciliacao_CodigosEstabelecimentos(ByVal wn_registro As Integer, ByVal wn_codloja As Integer, ByVal tbAdm As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The store's establishment codes are replaced as a
                                           ' whole: delete everything, then insert each non-blank
                                           ' code.
                                           wsb_exec(cm, "delete from co_admloja where cod_loja=@pcod_loja", "pcod_loja", wn_codloja)
                                           For Each dr As DataRow In tbAdm.Rows
                                               ' A blank code is skipped, so clearing the field on
                                               ' the screen removes that administrator from the
                                               ' store.
                                               If Trim(dr("estabelecimento").ToString) = "" Then Continue For
                                               wsb_exec(cm, "insert into co_admloja (cod_adm,cod_loja,estabelecimento) values (@pcod_adm,@pcod_loja,@pestabelecimento)", "pcod_adm", dr("codigo"), "pcod_loja", wn_codloja, "pestabelecimento", Trim(dr("estabelecimento").ToString))
                                           Next
                                       End Sub)
    End Function

    Public Function frmConciliacao_carregaconciliacao_wbuy(ByVal wn_registro As Integer, ByVal wn_codarquivo As Integer, ByVal wn_codloja As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_codadm As Integer) As DataSet
        Dim ds As DataSet = frmConciliacao_carregaconciliacao(wn_registro, wn_codarquivo, wn_codloja, wd_inicio, wd_final, wn_codadm)
        If ds.Tables.Count = 0 Then Return ds
        ' Tables.Remove(name) throws when the table is missing, so this relies on
        ' frmConciliacao_carregaconciliacao returning a venda_pagto table. That table is swapped
        ' for one with the columns listed here.
        ds.Tables.Remove("venda_pagto")
        ds.Tables.Add(wsb_consulta(wn_registro, "venda_pagto", "select codigo,descricao,cod_adm,cod_bandeiraconcilia,cod_grupo from venda_pagto"))
        Return ds
    End Function

    ' For each file instalment (data, nsu, nparcela, cod_loja) the sale instalment it matches.
    Public Function frmConciliacaoBaixaAutomaticaComparar(ByVal wn_registro As Integer, ByVal tbParcelas As DataTable) As DataTable
        Dim tbRetorno As New DataTable("parcelas")
        For Each dr As DataRow In tbParcelas.Rows
            ' A file instalment matches by store, day, NSU compared as text and instalment number.
            ' The day window runs from midnight to the next midnight, so any time of that day
            ' matches.
            Dim tb As DataTable = wsb_consulta(wn_registro, "parcelas", "select venda_parcelas.codigo as codigoparcela,venda_parcelas.cod_conta,venda_parcelas.valorliquido,venda_financeiro.cod_pagto as codigoforma,venda_parcelas.cod_status,venda_parcelas.nparcela,venda_parcelas.nsu as NSU from venda_parcelas inner join venda_financeiro on venda_parcelas.cod_financeiro=venda_financeiro.codigo where venda_financeiro.cod_loja=@pcod_loja and venda_financeiro.data>=@pdata and venda_financeiro.data<@pdata2 and venda_parcelas.nsu=@pnsu and venda_parcelas.nparcela=@pnparcela",
                                               "pcod_loja", dr("cod_loja"), "pdata", CDate(dr("data")).Date, "pdata2", CDate(dr("data")).Date.AddDays(1), "pnsu", dr("nsu").ToString, "pnparcela", dr("nparcela"))
            ' A failed read returns that failed table, with no columns, instead of the rows
            ' gathered so far.
            If tb.Columns.Count = 0 Then Return tb
            tbRetorno.Merge(tb)
        Next
        Return tbRetorno
    End Function

    ' Settles or reverses the instalments and writes the money movement of each account in tbExtrato (cod_conta, descricao, valor).
    Public Function frmConciliacaoBaixaEstornaParcelaNovo(ByVal wn_registro As Integer, ByVal tbBaixa As DataTable, ByVal wn_tipo As Integer, ByVal wd_data As Date, ByVal tbExtrato As DataTable, ByVal wn_usuario As Integer) As DataTable
        ' The instalments are settled first, by a separate call with its own transaction. Only
        ' when that succeeded, and a statement table was given, are the account movements written.
        ' If the posting below fails, the settlement is already committed and the returned vf is
        ' False.
        Dim tb As DataTable = frmConciliacaoBaixaEstornaParcela(wn_registro, tbBaixa, wn_tipo, wd_data)
        If tb.Rows(0)("vf") = False OrElse tbExtrato Is Nothing Then Return tb
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbExtrato.Rows
                                               Dim wn_valor As Decimal = CDec(dr("valor"))
                                               ' wn_tipo 1 posts a debit (D) and any other value a
                                               ' credit (C), the same for every row of tbExtrato.
                                               Dim wc_dc As String = If(wn_tipo = 1, "D", "C")
                                               ' The account's running balance is carried on, as Conta Corrente's entries read it from the last row.
                                               Dim wn_saldo As Decimal = wsb_saldo_conta(cm, dr("cod_conta")) + If(wc_dc = "C", wn_valor, -wn_valor)
                                               ' Example with a last saldo of 500 and valor 120:
                                               ' wn_tipo 1 writes valord 120 and saldo 380, and any
                                               ' other wn_tipo writes valorc 120 and saldo 620.
                                               ' data is wd_data, while hora is the current time as
                                               ' text.
                                               wsb_exec(cm, "insert into cp_extrato (cod_cc,cod_usuario,data,hora,descricao,tipodc,valorc,valord,saldo) values (@pcod_cc,@pcod_usuario,@pdata,@phora,@pdescricao,@ptipodc,@pvalorc,@pvalord,@psaldo)",
                                                        "pcod_cc", dr("cod_conta"), "pcod_usuario", wn_usuario, "pdata", wd_data.Date, "phora", Format(Now, "HH:mm:ss"), "pdescricao", dr("descricao").ToString, "ptipodc", wc_dc,
                                                        "pvalorc", If(wc_dc = "C", wn_valor, 0D), "pvalord", If(wc_dc = "D", wn_valor, 0D), "psaldo", wn_saldo)
                                           Next
                                       End Sub)
    End Function
#End Region

#Region "crediário"
    ' wc_operacao "A": open instalments by due date; otherwise paid ones by payment date (entry instalments only with wl_entrada).
    Public Function frmContratos_ConsultaAgrupado(ByVal wn_registro As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_operacao As String, ByVal wl_entrada As Boolean, ByVal wn_loja As Integer) As DataTable
        Dim wc_sql As String
        ' Status 1 is read as open and 3 as paid. Open instalments are summed at their value by
        ' due date, and paid ones at the amount paid by payment date.
        If wc_operacao = "A" Then
            wc_sql = "select cast(cred_parcela.dtvencimento as date) as dataexibe,sum(cred_parcela.valor) as valorexibe from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_parcela.codstatus=1 and cred_parcela.dtvencimento>=@pinicio and cred_parcela.dtvencimento<@pfinal"
        Else
            wc_sql = "select cast(cred_parcela.dtpagamento as date) as dataexibe,sum(cred_parcela.vlpago) as valorexibe from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_parcela.codstatus=3 and cred_parcela.dtpagamento>=@pinicio and cred_parcela.dtpagamento<@pfinal"
            ' Without wl_entrada only instalments with no entry flag (tipoentrada NULL or 0)
            ' count.
            If Not wl_entrada Then wc_sql &= " and isnull(cred_parcela.tipoentrada,0)=0"
        End If
        If wn_loja <> 0 Then wc_sql &= " and cred_contrato.codloja=@pcodloja"
        ' One row per day, ordered by that day (order by 1). The final day is included because the
        ' bound is the next midnight with <.
        Return wsb_consulta(wn_registro, "contratos", wc_sql & " group by cast(" & If(wc_operacao = "A", "cred_parcela.dtvencimento", "cred_parcela.dtpagamento") & " as date) order by 1",
                            "pinicio", wd_dtinicio.Date, "pfinal", wd_dtfinal.Date.AddDays(1), "pcodloja", wn_loja)
    End Function

    ' Tables aberto, atrasado and pago: ano, mes, valortotal of the instalments due in the period.
    Public Function frmCredConsultaResumoMensal(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_loja As Integer) As DataSet
        Dim ds As New DataSet
        Dim wc_base As String = "select year(cred_parcela.dtvencimento) as ano,month(cred_parcela.dtvencimento) as mes,sum(cred_parcela.valor) as valortotal from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_parcela.dtvencimento>=@pinicio and cred_parcela.dtvencimento<@pfinal"
        If wn_loja <> 0 Then wc_base &= " and cred_contrato.codloja=@pcodloja"
        Dim wc_grupo As String = " group by year(cred_parcela.dtvencimento),month(cred_parcela.dtvencimento)"
        ' All three tables cover instalments due in the period. Open ones are split at today: due
        ' today or later is aberto, and due before today is atrasado. Paid ones are also grouped
        ' by due month, not payment month.
        Dim wc_tabelas(,) As String = {{"aberto", " and cred_parcela.codstatus=1 and cred_parcela.dtvencimento>=@phoje"},
                                       {"atrasado", " and cred_parcela.codstatus=1 and cred_parcela.dtvencimento<@phoje"},
                                       {"pago", " and cred_parcela.codstatus=3"}}
        For i As Integer = 0 To 2
            ' Today is sent as phoje even for pago, which does not use it. Any failed read returns
            ' an empty DataSet.
            Dim tb As DataTable = wsb_consulta(wn_registro, wc_tabelas(i, 0), wc_base & wc_tabelas(i, 1) & wc_grupo, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pcodloja", wn_loja, "phoje", Today)
            If tb.Columns.Count = 0 Then Return New DataSet
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function

    ' Tables contratopadrao, contratoacordo, parcelavenc, parcelavencpaga and parcelapaga grouped by wc_grupo (codloja or codplano).
    Private Function wsb_posicao_crediario(wn_registro As Integer, wc_grupo As String, wd_inicio As Date, wd_final As Date) As DataSet
        Dim ds As New DataSet
        ' Every query groups by this contract column, so wc_grupo must name a column of
        ' cred_contrato. The two callers pass codloja and codplano.
        Dim g As String = "cred_contrato." & wc_grupo
        Dim wc_consultas(,) As String = {
            {"contratopadrao", "select " & g & ",count(*) as qtdcontratos,sum(vlcompra) as valorcompra,sum(vlentrada) as valorentrada,sum(vltotal) as valortotal from cred_contrato where isnull(tipoacordo,0)=0 and dtemissao>=@pinicio and dtemissao<@pfinal group by " & g},
            {"contratoacordo", "select " & g & ",count(*) as qtdacordos,sum(vlcompra) as valorcompra,sum(vlentrada) as valorentrada,sum(vltotal) as valortotal from cred_contrato where isnull(tipoacordo,0)<>0 and dtemissao>=@pinicio and dtemissao<@pfinal group by " & g},
            {"parcelavenc", "select " & g & ",count(*) as qtdparcvenc,sum(cred_parcela.valor) as vlparcvenc from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where isnull(cred_parcela.tipoentrada,0)=0 and cred_parcela.dtvencimento>=@pinicio and cred_parcela.dtvencimento<@pfinal group by " & g},
            {"parcelavencpaga", "select " & g & ",count(*) as qtdparcvencpagas,sum(cred_parcela.vlpago) as vlparcvencpagas from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where isnull(cred_parcela.tipoentrada,0)=0 and cred_parcela.codstatus=3 and cred_parcela.dtvencimento>=@pinicio and cred_parcela.dtvencimento<@pfinal group by " & g},
            {"parcelapaga", "select " & g & ",count(*) as qtdparcpagas,sum(cred_parcela.vlpago) as vlparcpagas from cred_parcela inner join cred_contrato on cred_parcela.codcontrato=cred_contrato.codigo where cred_parcela.codstatus=3 and cred_parcela.dtpagamento>=@pinicio and cred_parcela.dtpagamento<@pfinal group by " & g}}
        ' Standard contracts and agreements are told apart by tipoacordo NULL or 0. The instalment
        ' tables leave out entry instalments, except parcelapaga, which counts every instalment
        ' paid in the period by payment date.
        For i As Integer = 0 To wc_consultas.GetLength(0) - 1
            Dim tb As DataTable = wsb_consulta(wn_registro, wc_consultas(i, 0), wc_consultas(i, 1), "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1))
            If tb.Columns.Count = 0 Then Return New DataSet
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function

    Public Function frmPosicaoGeralCrediario(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet
        Return wsb_posicao_crediario(wn_registro, "codloja", wd_inicio, wd_final)
    End Function

    Public Function frmPosicaoGeralCrediarioPlano(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As DataSet
        Return wsb_posicao_crediario(wn_registro, "codplano", wd_inicio, wd_final)
    End Function

    ' Pays one instalment (status 3) and brings the contract balance to what is still open; with none open the contract is settled (4).
    Public Function frmCredBaixarParcelaCrediario(ByVal wn_registro As Integer, ByVal wn_codigocontrato As Integer, ByVal wn_codigoparcela As Integer, ByVal wd_data As Date, ByVal wn_vljuros As Single, ByVal wn_vlpago As Single, ByVal wn_codlojapagto As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The update only matches an instalment of this
                                           ' contract that is still open (codstatus 1). A second
                                           ' payment of the same instalment affects 0 rows and
                                           ' throws, which rolls back everything.
                                           If wsb_exec(cm, "update cred_parcela set codstatus=3,dtpagamento=@pdtpagamento,hrpagamento=@phrpagamento,vljuros=@pvljuros,vlpago=@pvlpago,codlojapagto=@pcodlojapagto where codigo=@pcodigo and codcontrato=@pcodcontrato and codstatus=1",
                                                       "pdtpagamento", wd_data.Date, "phrpagamento", Now.TimeOfDay, "pvljuros", wn_vljuros, "pvlpago", wn_vlpago, "pcodlojapagto", wn_codlojapagto, "pcodigo", wn_codigoparcela, "pcodcontrato", wn_codigocontrato) = 0 Then
                                               Throw New Exception("Parcela não está em aberto.")
                                           End If
                                           ' The balance is recomputed from the open instalments,
                                           ' not reduced by the amount paid. For example, three
                                           ' open instalments of 100 with one paid leave vlsaldo
                                           ' 200, whatever vljuros and vlpago were.
                                           wsb_exec(cm, "update cred_contrato set vlsaldo=(select isnull(sum(valor),0) from cred_parcela where codcontrato=@pcodigo and codstatus=1) where codigo=@pcodigo", "pcodigo", wn_codigocontrato)
                                           ' The contract becomes 4 only when no open instalment
                                           ' is left. Otherwise its status is kept.
                                           wsb_exec(cm, "update cred_contrato set codstatus=4 where codigo=@pcodigo and not exists (select codigo from cred_parcela where codcontrato=@pcodigo and codstatus=1)", "pcodigo", wn_codigocontrato)
                                       End Sub)
    End Function

    ' One call record per client (codigo) and, with wn_negativar 0 or more, the client's negative-listing flag.
    Public Function frmCredInserirChamadoNegativacaoMassa(ByVal wn_registro As Integer, ByVal tbClientes As DataTable, ByVal wn_codtipo As Integer, ByVal wn_codusuario As Integer, ByVal wc_descricao As String, ByVal wn_negativar As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbClientes.Rows
                                               ' Each client gets one open call (status 1), with
                                               ' the registration and contact dates both set to
                                               ' Today, and the client's last-contact date follows.
                                               wsb_exec(cm, "insert into cred_chamado (codcli,codtipo,codstatus,codusuario,datacadastro,datacontato,descricao) values (@pcodcli,@pcodtipo,1,@pcodusuario,@pdata,@pdata,@pdescricao)",
                                                        "pcodcli", dr("codigo"), "pcodtipo", wn_codtipo, "pcodusuario", wn_codusuario, "pdata", Today, "pdescricao", wc_descricao)
                                               wsb_exec(cm, "update clientes set dataultimocontato=@pdata where codigo=@pcodigo", "pdata", Today, "pcodigo", dr("codigo"))
                                               ' A negative wn_negativar, such as -1, leaves the
                                               ' flag untouched. Zero or more writes that value.
                                               If wn_negativar >= 0 Then wsb_exec(cm, "update clientes set negativado=@pnegativado where codigo=@pcodigo", "pnegativado", wn_negativar, "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' codcli, dataprimeiracompra: the issue date of each client's first contract.
    Public Function frmCredRetornarDataPrimeiraCompra(ByVal wn_registro As Integer, ByVal tbListaClientes As DataTable) As DataTable
        Dim tbRetorno As New DataTable("primeiracompra")
        For Each dr As DataRow In tbListaClientes.Rows
            ' One query per client, grouped so each client gives at most one row. A client with no
            ' contract gives no row, and a failed read returns that failed table.
            Dim tb As DataTable = wsb_consulta(wn_registro, "primeiracompra", "select codcli,cast(min(dtemissao) as date) as dataprimeiracompra from cred_contrato where codcli=@pcodcli group by codcli", "pcodcli", CInt(dr("codcli")))
            If tb.Columns.Count = 0 Then Return tb
            tbRetorno.Merge(tb)
        Next
        ' An empty client list merged nothing, so the two columns are added by hand and the caller
        ' always gets the same shape.
        If tbRetorno.Columns.Count = 0 Then
            tbRetorno.Columns.Add("codcli", GetType(Integer))
            tbRetorno.Columns.Add("dataprimeiracompra", GetType(Date))
        End If
        Return tbRetorno
    End Function
#End Region

#Region "descontos, pontos, avisos e promoções"
    ' The approval already given to the request, or "" when the request is not registered.
    Public Function frmDesconto_verifica_solicitacao_cadastrada(ByVal wn_registro As Integer, ByVal wc_solicitacao As String) As String
        ' The newest row for the request is used. A registered request with no approval yet also
        ' returns "", just like an unregistered one, and so does a failed read.
        Dim tb As DataTable = wsb_consulta(wn_registro, "desconto_aprovacao", "select top 1 isnull(aprovacao,'') as aprovacao from desconto_aprovacao where solicitacao=@psolicitacao order by codigo desc", "psolicitacao", wc_solicitacao)
        If tb.Rows.Count = 0 Then Return ""
        Return CStr(tb.Rows(0)("aprovacao"))
    End Function

    Public Function frmPontos_produtos_limpar_marca(ByVal wn_registro As Integer, ByVal wn_codigomarca As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Clears the points of every colour of every model of
                                           ' the brand. Nothing is queued for the stores.
                                           wsb_exec(cm, "update modelo_cor set pontos=0 where cod_modelo in (select codigo from modelo where cod_marca=@pcod_marca)", "pcod_marca", wn_codigomarca)
                                       End Sub)
    End Function

    ' The general notice of the purchase order and one notice per store (cod_loja, obs).
    Public Function frmAvisoLoja_salvar(ByVal wn_registro As Integer, ByVal wn_codigopedido As Integer, ByVal wc_obsgeral As String, ByVal tbObsLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The general notice is replaced: the old one is always
                                           ' deleted, and a new one is written only when the text
                                           ' is not empty.
                                           wsb_exec(cm, "delete from pedcompra_aviso where cod_pedcompra=@pcod_pedcompra", "pcod_pedcompra", wn_codigopedido)
                                           If wc_obsgeral <> "" Then wsb_exec(cm, "insert into pedcompra_aviso (cod_pedcompra,obs) values (@pcod_pedcompra,@pobs)", "pcod_pedcompra", wn_codigopedido, "pobs", wc_obsgeral)
                                           ' Store notices are replaced as a whole, one row per
                                           ' row of tbObsLojas, with a NULL obs stored as empty
                                           ' text.
                                           wsb_exec(cm, "delete from pedcompra_avisoloja where cod_pedcompra=@pcod_pedcompra", "pcod_pedcompra", wn_codigopedido)
                                           For Each dr As DataRow In tbObsLojas.Rows
                                               wsb_exec(cm, "insert into pedcompra_avisoloja (cod_pedcompra,cod_loja,obs) values (@pcod_pedcompra,@pcod_loja,@pobs)", "pcod_pedcompra", wn_codigopedido, "pcod_loja", dr("cod_loja"), "pobs", dr("obs").ToString)
                                           Next
                                       End Sub)
    End Function

    ' Quantity promotion: the marked marcas, categorias... (tables of dsSalvar with codigo) and the stores (cod_loja).
    Public Function frmPR_SalvarTipo3(ByVal wn_registro As Integer, ByVal wn_codcabec As Integer, ByVal dsSalvar As DataSet, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The six names are fixed and build the table names
                                           ' pr_qtdmarca, pr_qtdcategoria and so on, with column
                                           ' cod_<name>. A name missing from dsSalvar leaves that
                                           ' table as it was, so only the sections present are
                                           ' replaced.
                                           For Each wc_tabela As String In {"marca", "categoria", "subcategoria", "genero", "grupo", "colecao"}
                                               If Not dsSalvar.Tables.Contains(wc_tabela) Then Continue For
                                               wsb_exec(cm, "delete from pr_qtd" & wc_tabela & " where cod_cabec=@pcod_cabec", "pcod_cabec", wn_codcabec)
                                               For Each dr As DataRow In dsSalvar.Tables(wc_tabela).Rows
                                                   ' Without a qtde column every marked item is saved
                                                   ' with quantity 0.
                                                   Dim wo_qtde As Object = If(dsSalvar.Tables(wc_tabela).Columns.Contains("qtde"), dr("qtde"), 0)
                                                   wsb_exec(cm, "insert into pr_qtd" & wc_tabela & " (cod_cabec,cod_" & wc_tabela & ",qtde) values (@pcod_cabec,@pcodigo,@pqtde)", "pcod_cabec", wn_codcabec, "pcodigo", dr("codigo"), "pqtde", wo_qtde)
                                               Next
                                           Next
                                           ' The promotion's stores are always replaced, whichever
                                           ' sections were present.
                                           wsb_exec(cm, "delete from pr_lojas where cod_cabec=@pcod_cabec", "pcod_cabec", wn_codcabec)
                                           For Each dr As DataRow In tbLojas.Rows
                                               wsb_exec(cm, "insert into pr_lojas (cod_cabec,cod_loja) values (@pcod_cabec,@pcod_loja)", "pcod_cabec", wn_codcabec, "pcod_loja", dr("cod_loja"))
                                           Next
                                       End Sub)
    End Function
#End Region

#Region "inventário"
    ' Stock of the store to compare with the count: cod_produto, qtde. wn_tipoinventario 1 whole store, 2 the models in tbModelo (codigo), 3 the brand.
    Public Function frmInventario_produtos_inventario_Servidor_com_marca(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipoinventario As Integer, ByVal tbModelo As DataTable, ByVal wn_codmarca As Integer) As DataTable
        ' Type 1, or any value other than 2 and 3, reads the whole store. pcod_marca is always
        ' sent but used only by type 3.
        Dim wc_sql As String = "select estoque.cod_produto,estoque.qtde,estoque.cod_modelo from estoque where estoque.cod_loja=@pcod_loja"
        Select Case wn_tipoinventario
            Case 2
                Dim tbRetorno As New DataTable("estoque")
                For Each dr As DataRow In tbModelo.Rows
                    ' Type 2 reads one model at a time and merges. A failed read returns that
                    ' failed table.
                    Dim tb As DataTable = wsb_consulta(wn_registro, "estoque", wc_sql & " and estoque.cod_modelo=@pcod_modelo", "pcod_loja", wn_codigoloja, "pcod_modelo", CInt(dr("codigo")))
                    If tb.Columns.Count = 0 Then Return tb
                    tbRetorno.Merge(tb)
                Next
                ' With no models nothing was merged, so an empty query with the same columns gives
                ' the caller the schema.
                If tbRetorno.Columns.Count = 0 Then tbRetorno = wsb_consulta(wn_registro, "estoque", wc_sql & " and 1=0", "pcod_loja", wn_codigoloja)
                Return tbRetorno
            Case 3
                ' Type 3 takes every model of the brand through a subquery instead of a list.
                wc_sql &= " and estoque.cod_modelo in (select codigo from modelo where cod_marca=@pcod_marca)"
        End Select
        Return wsb_consulta(wn_registro, "estoque", wc_sql, "pcod_loja", wn_codigoloja, "pcod_marca", wn_codmarca)
    End Function

    ' The details of the stocked products that the count did not list (tbProdutos: cod_produto, qtde in stock); cor_erro "0" marks each found.
    Public Function frmInventario_LerProdutoCodigo(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        Dim tbRetorno As New DataTable("produtos")
        Dim wc_sql As String = "select '0' as cor_erro,produto.codigo as cod_produto,produto.codbarras,produto.codproprio,modelo.codigo as cod_modelo,modelo.descricao as modelo,modelo_cor.cod_cor,modelo_cor.cor_aux as coraux,produto.cod_tamanho,modelo.cod_marca,modelo.cod_categoria,modelo.cod_grupo " &
                               "from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where produto.codigo=@pcodigo"
        For Each dr As DataRow In tbProdutos.Rows
            ' One product at a time. A product not found adds no row, so the result can be shorter
            ' than tbProdutos.
            Dim tb As DataTable = wsb_consulta(wn_registro, "produtos", wc_sql, "pcodigo", CInt(dr("cod_produto")))
            If tb.Columns.Count = 0 Then Return tb
            ' The stock quantity is not in the query, so a qtde column is added and filled from
            ' the input row of that product.
            tb.Columns.Add("qtde", GetType(Integer))
            For Each dp As DataRow In tb.Rows
                dp("qtde") = dr("qtde")
            Next
            tbRetorno.Merge(tb)
        Next
        If tbRetorno.Columns.Count = 0 Then
            ' With an empty input nothing was merged, so an empty query with qtde added gives the
            ' caller the columns.
            tbRetorno = wsb_consulta(wn_registro, "produtos", wc_sql & " and 1=0", "pcodigo", 0)
            If tbRetorno.Columns.Count <> 0 Then tbRetorno.Columns.Add("qtde", GetType(Integer))
        End If
        Return tbRetorno
    End Function

    ' A count of whole models (tipo 2 of frmInventario_efetivar_inventario_Servidor_marca).
    Public Function frmInventario_efetivar_inventario_UmModelo_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As DataTable, ByVal tbModelos As DataTable) As DataTable
        ' Fixes store, user, the differences and models, and fills the other arguments with 0,
        ' type 2 and False.
        Return frmInventario_efetivar_inventario_Servidor_marca(wn_registro, wn_codigoloja, wn_codigousuario, 0, 2, 0, tbDiferencas, tbModelos, False)
    End Function
#End Region

#Region "marketplace"
    ' Moves the order from wn_codstatusde to wn_codstatuspara (refused when it is no longer in wn_codstatusde) and records the history.
    Private Sub wsb_mp_muda_status(cm As SqlCommand, wn_codpedido As Integer, wn_codstatusde As Integer, wn_codstatuspara As Integer, wn_codusuario As Integer, wc_obs As String)
        ' The current status is read inside the transaction, so the check and the change below see
        ' the same row state.
        Dim wo_atual As Object = wsb_escalar(cm, "select cod_status from mp_pedido where codigo=@pcodigo", "pcodigo", wn_codpedido)
        ' Optimistic check: the screen sends the status it saw. For example, a screen that saw 2
        ' when another user already moved the order to 3 is refused. wn_codstatusde 0 skips the
        ' comparison, and a missing order is always refused.
        If wo_atual Is Nothing OrElse (wn_codstatusde <> 0 AndAlso CInt(wo_atual) <> wn_codstatusde) Then
            Throw New Exception("O status do pedido foi alterado por outro usuário. Atualize a tela.")
        End If
        wsb_exec(cm, "update mp_pedido set cod_status=@pcod_status where codigo=@pcodigo", "pcod_status", wn_codstatuspara, "pcodigo", wn_codpedido)
        ' The history records the status actually read, not the one sent. The note is limited to
        ' 50 characters, and Nothing becomes empty text.
        wsb_exec(cm, "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)",
                 "pcod_pedido", wn_codpedido, "pcod_usuario", wn_codusuario, "pcod_statusde", CInt(wo_atual), "pcod_statuspara", wn_codstatuspara, "pdtmovimento", Today, "pobs", Left(If(wc_obs, ""), 50))
    End Sub

    ' Inserts one row of tb (every column but codigo) into wc_tabela and returns the new codigo.
    Private Function wsb_inserir_linha(cm As SqlCommand, wc_tabela As String, dr As DataRow, ParamArray wo_extras() As Object) As Integer
        Dim wo_par As New List(Of Object)
        Dim wc_campos As String = "", wc_valores As String = ""
        ' Column names are case-compared so CODIGO is left out as well. Each remaining column
        ' becomes a field and a parameter of the same name, so the row's columns must exist in
        ' wc_tabela.
        For Each dc As DataColumn In dr.Table.Columns
            If dc.ColumnName.ToLower = "codigo" Then Continue For
            wc_campos &= "," & dc.ColumnName
            wc_valores &= ",@p" & dc.ColumnName
            wo_par.Add("p" & dc.ColumnName)
            wo_par.Add(dr(dc))
        Next
        ' Extras are name, value pairs added after the row's columns. wsb_transferencias uses them
        ' to set cod_transferencia to the new header's code.
        For i As Integer = 0 To wo_extras.Length - 2 Step 2
            wc_campos &= "," & CStr(wo_extras(i))
            wc_valores &= ",@p" & CStr(wo_extras(i))
            wo_par.Add("p" & CStr(wo_extras(i)))
            wo_par.Add(wo_extras(i + 1))
        Next
        ' Substring(1) drops the leading comma. A row with no columns besides codigo and no extras
        ' leaves the lists empty, and the insert then fails.
        Return CInt(wsb_escalar(cm, "insert into " & wc_tabela & " (" & wc_campos.Substring(1) & ") values (" & wc_valores.Substring(1) & "); select cast(scope_identity() as int)", wo_par.ToArray))
    End Function

    Public Function frmMP_PedidoMudaStatus(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_mp_muda_status(cm, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs)
                                           ' After the status change, the three store columns are
                                           ' overwritten, with 0 stored as NULL.
                                           wsb_exec(cm, "update mp_pedido set cod_loja=@pcod_loja,cod_lojadestino=@pcod_lojadestino,cod_lojaacao=@pcod_lojaacao where codigo=@pcodigo",
                                                    "pcod_loja", If(wn_codloja = 0, CObj(DBNull.Value), wn_codloja), "pcod_lojadestino", If(wn_codlojadestino = 0, CObj(DBNull.Value), wn_codlojadestino), "pcod_lojaacao", If(wn_codlojaacao = 0, CObj(DBNull.Value), wn_codlojaacao), "pcodigo", wn_codpedido)
                                       End Sub)
    End Function

    ' Changes the status and creates the store transfer of the order from tbCabec (one row) and tbItem.
    Public Function frmMP_AceitarGerarTransferencia(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As DataTable, ByVal tbItem As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_mp_muda_status(cm, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs)
                                           ' The status change and the transfer inserts commit
                                           ' together. codigo returns the code of the last
                                           ' transfer inserted.
                                           rr("codigo") = wsb_transferencias(cm, tbCabec, tbItem)
                                       End Sub)
    End Function

    ' Inserts the transfers of tbCabec and their items (tbItem rows with the same codigo in cod_transferencia, or all of them for one transfer).
    Private Function wsb_transferencias(cm As SqlCommand, tbCabec As DataTable, tbItem As DataTable) As Integer
        ' Returns the code of the last header inserted, or 0 when tbCabec is empty.
        Dim wn_codigo As Integer = 0
        For Each dc As DataRow In tbCabec.Rows
            ' The header's old code, when its table has one, is the key that ties items to it.
            Dim wn_antigo As Object = If(tbCabec.Columns.Contains("codigo"), dc("codigo"), Nothing)
            wn_codigo = wsb_inserir_linha(cm, "transferencia", dc)
            For Each di As DataRow In tbItem.Rows
                ' With one header every item belongs to it. With several, an item goes to the
                ' header whose old code equals its cod_transferencia. If tbItem has no
                ' cod_transferencia column, every header gets every item.
                If tbCabec.Rows.Count > 1 AndAlso tbItem.Columns.Contains("cod_transferencia") AndAlso Not Equals(di("cod_transferencia"), wn_antigo) Then Continue For
                ' The item is copied into a clone without cod_transferencia, so the insert does
                ' not take the old link from the screen and uses the new header code passed as an
                ' extra.
                Dim tbLinha As DataTable = tbItem.Clone
                If tbLinha.Columns.Contains("cod_transferencia") Then tbLinha.Columns.Remove("cod_transferencia")
                Dim dn As DataRow = tbLinha.NewRow
                For Each col As DataColumn In tbLinha.Columns
                    dn(col.ColumnName) = di(col.ColumnName)
                Next
                tbLinha.Rows.Add(dn)
                wsb_inserir_linha(cm, "transferencia_item", dn, "cod_transferencia", wn_codigo)
            Next
        Next
        Return wn_codigo
    End Function

    Public Function frmMP_TransferenciasMultiplasEfetivar(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codstatusde As Integer, ByVal wn_codstatuspara As Integer, ByVal wn_codusuario As Integer, ByVal wc_obs As String, ByVal tbCabec As DataTable, ByVal tbItem As DataTable, ByVal wn_codloja As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           wsb_mp_muda_status(cm, wn_codpedido, wn_codstatusde, wn_codstatuspara, wn_codusuario, wc_obs)
                                           ' The acting store is set in the same transaction as
                                           ' the status change and the transfers.
                                           wsb_exec(cm, "update mp_pedido set cod_lojaacao=@pcod_loja where codigo=@pcodigo", "pcod_loja", wn_codloja, "pcodigo", wn_codpedido)
                                           rr("codigo") = wsb_transferencias(cm, tbCabec, tbItem)
                                       End Sub)
    End Function

    Public Function frmMP_AlteraStatusNFeEmitidaCompleta(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_novostatuspedidovenda As Integer) As DataTable
        ' Status 0 as the expected value skips the concurrency check, so the order moves from
        ' whatever status it has. The history is signed with the codigo of stUsuario.
        Return wsb_gravar(wn_registro, Sub(cm, rr) wsb_mp_muda_status(cm, wn_codpedido, 0, wn_novostatuspedidovenda, stUsuario.codigo, "NF-e emitida"))
    End Function

    ' Deletes the order's transfers that were not sent yet (status 1).
    Public Function frmMP_ApagarTransferenciaVinculada(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Items go first because the subquery finds them
                                           ' through their header, which must still exist. Only
                                           ' transfers in status 1 are removed, so ones already
                                           ' sent stay.
                                           wsb_exec(cm, "delete from transferencia_item where cod_transferencia in (select codigo from transferencia where cod_pedidomp=@pcod_pedido and cod_status=1)", "pcod_pedido", wn_codpedido)
                                           wsb_exec(cm, "delete from transferencia where cod_pedidomp=@pcod_pedido and cod_status=1", "pcod_pedido", wn_codpedido)
                                       End Sub)
    End Function

    ' The oldest entry waiting in the stock queue (datacriacao), so the caller can see whether it stopped.
    Public Function frmMP_Auto_Registro_Parado(ByVal wn_registro As Integer) As DataTable
        ' The entry with the lowest codigo is taken as the oldest still in the queue. An empty
        ' queue returns an empty table.
        Return wsb_consulta(wn_registro, "mp_autofilaestoque", "select top 1 codigo,cod_produto,datacriacao from mp_autofilaestoque order by codigo")
    End Function

    ' The queued product's sku as its listing holds it (codbarras, or its old sku with the parameter skuantigo) and its stock in the stores that use marketplace stock less the standard margin (margempadrao), never below 0, as Atualizar Estoque sends it.
    Public Function frmMP_Auto_RetornarProdutoAtualizaEstoque(ByVal wn_registro As Integer, ByVal wn_codproduto As Integer) As DataTable
        ' The newest queue entry of the product is used. Stock counts only stores with
        ' usaestoquemp 1, minus margempadrao: a margin of 2 turns 5 units into 3, and turns 1 unit
        ' into 0.
        Return wsb_consulta(wn_registro, "mp_autofilaestoque", "select top 1 mp_autofilaestoque.codigo,mp_autofilaestoque.cod_produto,isnull(mp_filhoantigo.skuantigo,produto.codbarras) as skufilho," &
            "(select case when (isnull(sum(estoque.qtde),0)-(select top 1 cast(margempadrao as int) from mp_parametros) < 0) then 0 else isnull(sum(estoque.qtde),0)-(select top 1 cast(margempadrao as int) from mp_parametros) end from estoque inner join loja on estoque.cod_loja=loja.codigo where estoque.cod_produto=produto.codigo and loja.usaestoquemp=1) as quatity " &
            "from mp_autofilaestoque inner join produto on mp_autofilaestoque.cod_produto=produto.codigo left join mp_filhoantigo on mp_filhoantigo.codbarras=produto.codbarras and exists (select codigo from mp_parametros where skuantigo=1) " &
            "where mp_autofilaestoque.cod_produto=@pcod_produto order by mp_autofilaestoque.codigo desc", "pcod_produto", wn_codproduto)
    End Function

    Public Function frmMP_Auto_StatusTransferenciaMultipla(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As DataTable
        ' All transfers of the order with their status and stores, oldest first.
        Return wsb_consulta(wn_registro, "transferencia", "select codigo,cod_status,cod_lojasaida,cod_lojaentrada from transferencia where cod_pedidomp=@pcod_pedido order by codigo", "pcod_pedido", wn_codpedido)
    End Function

    Public Function frmMP_Auto_SubstituirTransferencia(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_loja As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Only a transfer still in status 1 can change its
                                           ' sending store. Otherwise 0 rows change and the save
                                           ' fails.
                                           If wsb_exec(cm, "update transferencia set cod_lojasaida=@pcod_loja where codigo=@pcodigo and cod_status=1", "pcod_loja", wn_loja, "pcodigo", wn_codigotransferencia) = 0 Then
                                               Throw New Exception("Transferência já enviada ou inexistente.")
                                           End If
                                       End Sub)
    End Function

    ' Tables transferencias, itenstransferencia, lojas and status of the order's transfers.
    Public Function frmMP_Auto_TransferenciasManipular(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As DataSet
        ' All four tables receive the same order parameter. The two lists ignore it.
        Return wsb_conjunto(wn_registro, {"transferencias", "select * from transferencia where cod_pedidomp=@pcod_pedido order by codigo",
                                          "itenstransferencia", "select transferencia_item.* from transferencia_item inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo where transferencia.cod_pedidomp=@pcod_pedido",
                                          "lojas", "select codigo,fantasia from loja order by codigo",
                                          "status", "select * from transferencia_status order by codigo"}, "pcod_pedido", wn_codpedido)
    End Function

    ' Several queries with the same parameters in one DataSet; empty DataSet when one fails.
    Private Function wsb_conjunto(wn_registro As Integer, wc_consultas() As String, ParamArray wo_parametros() As Object) As DataSet
        ' The queries come as name, SQL pairs and every one receives the same parameter list, so
        ' each may use any of them. The first failure returns an empty DataSet.
        Dim ds As New DataSet
        For i As Integer = 0 To wc_consultas.Length - 2 Step 2
            Dim tb As DataTable = wsb_consulta(wn_registro, wc_consultas(i), wc_consultas(i + 1), wo_parametros)
            If tb.Columns.Count = 0 Then Return New DataSet
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function

    Public Function frmMP_CanalLogoAtualiza(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wo_logo As Object) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The logo goes to the mp_canal row whose code is
                                           ' wn_codigoloja. A Byte() logo travels as Image through
                                           ' wsb_preparar.
                                           wsb_exec(cm, "update mp_canal set logo=@plogo where codigo=@pcodigo", "plogo", wo_logo, "pcodigo", wn_codigoloja)
                                       End Sub)
    End Function

    ' The order with the items found in the catalogue (each with its product, photo and a bipado count of 0), its channel
    ' and store names, and the invoice label lines (danfe_etiqueta and mp_parametros, as frmMP_CarregarDanfeEtiqueta gives them).
    Public Function frmMP_CarregaPedidoPicking(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As DataSet
        Dim ds As DataSet = wsb_conjunto(wn_registro, {"mp_pedido", "select * from mp_pedido where codigo=@pcod_pedido",
                                          "mp_pedidoitem", "select mp_pedidoitem.*,mp_pedidoitem.descricao as descricao_item,isnull(produto.codbarras,'') as codbarras,isnull(produto.codean,'') as codEAN,isnull(produto.codproprio,'') as codproprio," &
                                              "modelo.descricao as descricao_modelo,marca.descricao as descricao_marca,isnull(genero.descricao,'') as descricao_genero,isnull(categoria.descricao,'') as descricao_categoria," &
                                              "isnull((select max(cormp) from mp_modelo_cor where cod_modelocor=produto.cod_modelocor),'') as cormp,isnull((select max(linkimg01) from modelo_cor_fotos where cod_modelocor=produto.cod_modelocor),'') as linkfoto,cast(0 as int) as bipado " &
                                              "from mp_pedidoitem inner join produto on mp_pedidoitem.cod_produto=produto.codigo inner join modelo on mp_pedidoitem.cod_modelo=modelo.codigo inner join marca on modelo.cod_marca=marca.codigo " &
                                              "left join genero on modelo.cod_genero=genero.codigo left join categoria on modelo.cod_categoria=categoria.codigo where mp_pedidoitem.cod_pedido=@pcod_pedido order by mp_pedidoitem.codigo",
                                          "total_itens", "select isnull(sum(qtd),0) as qtd_total from mp_pedidoitem where cod_pedido=@pcod_pedido",
                                          "mp_canal", "select codigo,descricao from mp_canal",
                                          "loja", "select codigo,fantasia from loja",
                                          "notas", "select cod_notavenda as codigo from mp_pedido where codigo=@pcod_pedido and cod_notavenda is not null"}, "pcod_pedido", wn_codpedido)
        ' Any failed read returns the empty DataSet from wsb_conjunto.
        If ds.Tables.Count = 0 Then Return ds
        ' The notas table, with the order's sale note code when there is one, is what the label
        ' lookup reads. A failed lookup discards the whole result.
        Dim dsDanfe As DataSet = frmMP_CarregarDanfeEtiqueta(wn_registro, 0, ds.Tables("notas"))
        If dsDanfe.Tables.Count = 0 Then Return New DataSet
        ' A DataTable can belong to only one DataSet, so each table is removed from dsDanfe before
        ' it is added here.
        For Each wc_tabela As String In {"danfe_etiqueta", "mp_parametros"}
            Dim tb As DataTable = dsDanfe.Tables(wc_tabela)
            dsDanfe.Tables.Remove(tb)
            ds.Tables.Add(tb)
        Next
        Return ds
    End Function

    ' What the sale note of an order is made from (frmMP_EmitirNFE, MP_AutoEmissaoNFE): the order, its items with the
    ' product's fiscal data, channel, channel's seller, parameters, the automation's store rules, statuses, the issuer
    ' (the channel account's store, else the channel's, else every store marked to issue marketplace notes), the four
    ' CFOPs of the parameters, the states' ICMS and empty nfe_cabec/nfe_itens for the note being prepared.
    Public Function frmMP_CarregarEmissaoNFE(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wc_conexao As String) As DataSet
        ' The issuer store is the one set on the channel account named in the order, or the
        ' channel's own when the account has none.
        Dim wc_emissor As String = "select isnull((select top 1 mp_contacanal.cod_lojaemissaonfe from mp_contacanal where mp_contacanal.cod_canal=mp_pedido.cod_canal and mp_contacanal.descricao=mp_pedido.conta_canal order by mp_contacanal.codigo)," &
            "mp_canal.cod_lojaemissaonfe) as cod_emissor from mp_pedido left join mp_canal on mp_pedido.cod_canal=mp_canal.codigo where mp_pedido.codigo=@pcod_pedido"
        ' When neither gives a store, the join matches every store marked emitenfemp 1. So the
        ' loja table can hold one store or several.
        Dim wc_consultas As New List(Of String) From {
            "mp_pedido", "select * from mp_pedido where codigo=@pcod_pedido",
            "mp_pedidoitem", "select mp_pedidoitem.codigo,mp_pedidoitem.cod_pedido,mp_pedidoitem.cod_produto,mp_pedidoitem.cod_modelo,mp_pedidoitem.sku,mp_pedidoitem.descricao,mp_pedidoitem.qtd,mp_pedidoitem.preco,mp_pedidoitem.estoquemomento," &
                "isnull(mp_pedidoitem.tamanhonet,'') as tamanhonet,modelo.cod_regimeentrada,modelo.ncm,isnull(modelo.tributos_aproximados,0) as totalimposto,isnull(unidade.descricao,'') as descricao_unidade,modelo_cor.precocusto," &
                "isnull(mp_modelo.produtomp,mp_pedidoitem.descricao) as descricaopai,isnull(mp_modelo.produtomp,'') as produtomp,isnull((select max(cormp) from mp_modelo_cor where cod_modelocor=produto.cod_modelocor),'') as cormp " &
                "from mp_pedidoitem inner join produto on mp_pedidoitem.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                "left join mp_modelo on modelo.codigo=mp_modelo.cod_modelo left join unidade on modelo.cod_unidade=unidade.codigo where mp_pedidoitem.cod_pedido=@pcod_pedido order by mp_pedidoitem.codigo",
            "mp_canal", "select * from mp_canal where codigo in (select cod_canal from mp_pedido where codigo=@pcod_pedido)",
            "vendedor", "select * from vendedor where codigo in (select cod_vendedor from mp_canal where codigo in (select cod_canal from mp_pedido where codigo=@pcod_pedido))",
            "mp_parametros", "select * from mp_parametros",
            "mp_autolojaatende", "select * from mp_autolojaatende order by ordem,codigo",
            "mp_autolojatransfere", "select * from mp_autolojatransfere order by ordem,codigo",
            "mp_statuspedido", "select * from mp_statuspedido",
            "loja", "select loja.* from loja inner join (" & wc_emissor & ") e on loja.codigo=e.cod_emissor or (e.cod_emissor is null and loja.emitenfemp=1) order by loja.fantasia",
            "nfe_estados", "select * from nfe_estados",
            "nfe_cabec", "select * from nfe_cabec where codigo=0",
            "nfe_itens", "select * from nfe_itens where cod_cabec=0"}
        ' Each CFOP column of mp_parametros becomes its own table, named nfe_cfopdentro,
        ' nfe_cfopdentrost, nfe_cfopfora and nfe_cfopforast.
        For Each wc_cfop As String In {"cfopdentro", "cfopdentrost", "cfopfora", "cfopforast"}
            wc_consultas.Add("nfe_" & wc_cfop)
            wc_consultas.Add("select * from nfe_cfop where codigo in (select " & wc_cfop & " from mp_parametros)")
        Next
        ' Every query receives the order code, so the empty nfe_cabec and nfe_itens tables come
        ' back with their columns and no rows.
        Return wsb_conjunto(wn_registro, wc_consultas.ToArray(), "pcod_pedido", wn_codpedido)
    End Function

    ' Table notas: the NF-e issued in the period, by issuer and CFOP (0 means all).
    Public Function frmMP_CarregarNotasEmitidas(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_emissor As Integer, ByVal wn_cfop As Integer) As DataSet
        ' The issuer and CFOP filters are added only when not 0. The final day is included through
        ' the next-midnight bound.
        Dim wc_sql As String = "select nfe_cabec.*,cast(0 as decimal(18,2)) as adif,cast(0 as decimal(18,2)) as ainterestadual,cast(0 as decimal(18,2)) as ainterna,cast(0 as decimal(18,2)) as valorfcp,cast(0 as decimal(18,2)) as valorinterfcp,cast(0 as decimal(18,2)) as valordif from nfe_cabec where dtemissao>=@pinicio and dtemissao<@pfinal"
        If wn_emissor <> 0 Then wc_sql &= " and cod_emissor=@pemissor"
        If wn_cfop <> 0 Then wc_sql &= " and cod_cfop=@pcfop"
        Return wsb_conjunto(wn_registro, {"notas", wc_sql & " order by dtemissao"}, "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "pemissor", wn_emissor, "pcfop", wn_cfop)
    End Function

    ' Stock of the products (cod_produto) in every store: cod_loja, cod_produto, qtdtotal.
    Public Function frmMP_EstoqueParaPedido(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        ' Only positive stock is returned, one row per store that holds the product.
        Return wsb_por_produto(wn_registro, tbProdutos, "select cod_loja,cod_produto,qtde as qtdtotal from estoque where cod_produto=@pcod_produto and qtde>0")
    End Function

    ' Quantities of the products already reserved in transfers not received yet: cod_loja (sending store), cod_produto, qtdtotal.
    Public Function frmMP_EstoqueParaPedidoPendente(ByVal wn_registro As Integer, ByVal tbProdutos As DataTable) As DataTable
        ' Transfers in status 1 are counted as not yet sent, summed per sending store.
        Return wsb_por_produto(wn_registro, tbProdutos, "select transferencia.cod_lojasaida as cod_loja,transferencia_item.cod_produto,sum(transferencia_item.qtde) as qtdtotal from transferencia_item inner join transferencia on transferencia_item.cod_transferencia=transferencia.codigo where transferencia_item.cod_produto=@pcod_produto and transferencia.cod_status=1 group by transferencia.cod_lojasaida,transferencia_item.cod_produto")
    End Function

    Private Function wsb_por_produto(wn_registro As Integer, tbProdutos As DataTable, wc_sql As String) As DataTable
        ' The query is wrapped in a select with 1=0 to get its columns with no rows. So an empty
        ' product list still returns the right columns, and a broken query is detected before the
        ' loop.
        Dim tbRetorno As DataTable = wsb_consulta(wn_registro, "estoque", "select * from (" & wc_sql & ") x where 1=0", "pcod_produto", 0)
        If tbRetorno.Columns.Count = 0 Then Return tbRetorno
        For Each dr As DataRow In tbProdutos.Rows
            ' One read per product, merged. The first failure returns that failed table.
            Dim tb As DataTable = wsb_consulta(wn_registro, "estoque", wc_sql, "pcod_produto", CInt(dr("cod_produto")))
            If tb.Columns.Count = 0 Then Return tb
            tbRetorno.Merge(tb)
        Next
        Return tbRetorno
    End Function

    ' A new order from the row of tbPai (an exchange for an earlier order); codigo returns it.
    Public Function frmMP_GerarPedidoTroca(ByVal wn_registro As Integer, ByVal tbPai As DataTable, ByVal wn_usuario As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Every column of the row except codigo is copied into
                                           ' the new order, so the caller sets the status and
                                           ' links before calling.
                                           Dim wn_codigo As Integer = wsb_inserir_linha(cm, "mp_pedido", tbPai.Rows(0))
                                           ' The first history row has the same status as both
                                           ' from and to, with a fixed note.
                                           wsb_exec(cm, "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) select codigo,@pcod_usuario,cod_status,cod_status,@pdata,'PEDIDO DE TROCA' from mp_pedido where codigo=@pcodigo",
                                                    "pcod_usuario", wn_usuario, "pdata", Today, "pcodigo", wn_codigo)
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

    ' Receives at once a transfer that does not travel (sent and received), moving the stock between the stores.
    Public Function frmMP_RecebimentoTransferenciaVirtual(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_usuario As Integer, ByVal wn_motorista As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal wn_LojaMovEstoque As Integer, ByVal wn_codpedidomp As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The transfer is set to status 3 with today as both
                                           ' exit and entry date and the same user on both sides.
                                           ' A driver of 0 is stored as NULL.
                                           wsb_exec(cm, "update transferencia set cod_status=3,dtsaida=@phoje,dtentrada=@phoje,usuario_saida=@pusuario,usuario_entrada=@pusuario,cod_motorista=@pmotorista where codigo=@pcodigo",
                                                    "phoje", Today, "pusuario", wn_usuario, "pmotorista", If(wn_motorista = 0, CObj(DBNull.Value), wn_motorista), "pcodigo", wn_codigo)
                                           For Each di As DataRow In wsb_tabela(cm, "itens", "select cod_produto,qtde from transferencia_item where cod_transferencia=@pcodigo", "pcodigo", wn_codigo).Rows
                                               ' The origin store's stock is reduced with no check
                                               ' on its current quantity.
                                               wsb_exec(cm, "update estoque set qtde=qtde-@pqtde where cod_loja=@pcod_loja and cod_produto=@pcod_produto", "pqtde", di("qtde"), "pcod_loja", wn_lojaorigem, "pcod_produto", di("cod_produto"))
                                               ' When the destination has no stock row for the
                                               ' product, one is created from the product's model.
                                               ' For example, 2 units moved to a store without that
                                               ' product leave it with a row of 2.
                                               If wsb_exec(cm, "update estoque set qtde=qtde+@pqtde where cod_loja=@pcod_loja and cod_produto=@pcod_produto", "pqtde", di("qtde"), "pcod_loja", wn_lojadestino, "pcod_produto", di("cod_produto")) = 0 Then
                                                   wsb_exec(cm, "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) select @pcod_loja,produto.codigo,modelo_cor.cod_modelo,@pqtde from produto inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo where produto.codigo=@pcod_produto",
                                                            "pcod_loja", wn_lojadestino, "pqtde", di("qtde"), "pcod_produto", di("cod_produto"))
                                               End If
                                           Next
                                       End Sub)
    End Function

    ' Splits each item of the order with more than one unit into items of one unit, so each can be returned apart.
    Public Function frmMP_SplitProdutosDevolucao(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Items are read inside the transaction before any
                                           ' insert, so the copies made below are not split again.
                                           For Each di As DataRow In wsb_tabela(cm, "itens", "select codigo,qtd from mp_pedidoitem where cod_pedido=@pcod_pedido and qtd>1", "pcod_pedido", wn_codpedido).Rows
                                               ' An item with qtd 3 gets two copies of qtd 1, and
                                               ' the original is then set to 1, leaving three items
                                               ' of one unit. The copies start with qtddevolver and
                                               ' vltotaldevolvido at 0.
                                               For k As Integer = 2 To CInt(di("qtd"))
                                                   wsb_exec(cm, "insert into mp_pedidoitem (cod_modelo,cod_pedido,cod_produto,cornet,descricao,estoquemomento,preco,qtd,qtddevolver,sku,tamanhonet,vltotaldevolvido,cod_status,nao_automatizar) select cod_modelo,cod_pedido,cod_produto,cornet,descricao,estoquemomento,preco,1,0,sku,tamanhonet,0,cod_status,nao_automatizar from mp_pedidoitem where codigo=@pcodigo", "pcodigo", di("codigo"))
                                               Next
                                               wsb_exec(cm, "update mp_pedidoitem set qtd=1 where codigo=@pcodigo", "pcodigo", di("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' Saves the checked data of the order (tbPai, one row with codigo); without wl_apenasdados the order moves
    ' from cod_statusde to cod_statuspara, recorded in the history by cod_usuario (columns of the history, not of mp_pedido).
    Public Function frmMP_ValidarDadosPedido(ByVal wn_registro As Integer, ByVal wl_apenasdados As Boolean, ByVal tbPai As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           Dim dr As DataRow = tbPai.Rows(0)
                                           Dim wo_par As New List(Of Object)
                                           Dim wc_set As String = ""
                                           For Each dc As DataColumn In tbPai.Columns
                                               ' Code, status and the history columns are left out
                                               ' of the update, so the status changes only through
                                               ' wsb_mp_muda_status and its check.
                                               If {"codigo", "cod_status", "cod_usuario", "cod_statusde", "cod_statuspara"}.Contains(dc.ColumnName.ToLower) Then Continue For
                                               wc_set &= "," & dc.ColumnName & "=@p" & dc.ColumnName
                                               wo_par.Add("p" & dc.ColumnName)
                                               wo_par.Add(dr(dc))
                                           Next
                                           ' The order code gets a parameter name of its own,
                                           ' separate from those built from the columns.
                                           wo_par.AddRange({"pcodigo_pedido", dr("codigo")})
                                           ' With no other column the update is skipped.
                                           If wc_set <> "" Then wsb_exec(cm, "update mp_pedido set " & wc_set.Substring(1) & " where codigo=@pcodigo_pedido", wo_par.ToArray)
                                           ' The status moves only when wl_apenasdados is False
                                           ' and the table has cod_statuspara. It then also needs
                                           ' cod_statusde and cod_usuario.
                                           If Not wl_apenasdados AndAlso tbPai.Columns.Contains("cod_statuspara") Then wsb_mp_muda_status(cm, dr("codigo"), dr("cod_statusde"), dr("cod_statuspara"), dr("cod_usuario"), "")
                                           rr("codigo") = dr("codigo")
                                       End Sub)
    End Function
#End Region

#Region "pedido de compra e notas"
    ' Inserts (codigo 0 or missing) or updates the row in wc_tabela with the columns both have; returns its codigo.
    Private Function wsb_salvar_linha(cm As SqlCommand, wc_tabela As String, dr As DataRow, ParamArray wo_fixos() As Object) As Integer
        ' The target table is read with 1=0 to learn its columns. Only columns found in both the
        ' row and the table are written, so extra screen columns are ignored, and the field names
        ' take the table's spelling.
        Dim tbColunas As DataTable = wsb_tabela(cm, wc_tabela, "select * from " & wc_tabela & " where 1=0")
        Dim wo_valores As New Dictionary(Of String, Object)
        For Each dc As DataColumn In dr.Table.Columns
            If tbColunas.Columns.Contains(dc.ColumnName) AndAlso dc.ColumnName.ToLower <> "codigo" Then wo_valores(tbColunas.Columns(dc.ColumnName).ColumnName) = dr(dc)
        Next
        ' Fixed values are applied after the row's, so they override a row column of the same
        ' name.
        For i As Integer = 0 To wo_fixos.Length - 2 Step 2
            wo_valores(CStr(wo_fixos(i))) = wo_fixos(i + 1)
        Next
        Dim wn_codigo As Integer = 0
        ' A missing or NULL codigo counts as 0, which means insert.
        If dr.Table.Columns.Contains("codigo") AndAlso Not IsDBNull(dr("codigo")) Then wn_codigo = CInt(dr("codigo"))
        ' A new row leaves out its empty fields, so the table's defaults fill them.
        If wn_codigo = 0 Then wo_valores = wo_valores.Where(Function(kv) Not IsDBNull(kv.Value)).ToDictionary(Function(kv) kv.Key, Function(kv) kv.Value)
        Dim wo_par As New List(Of Object)
        For Each k As String In wo_valores.Keys
            wo_par.Add("p" & k)
            wo_par.Add(wo_valores(k))
        Next
        If wn_codigo = 0 Then
            ' Insert example: row codigo 0, descricao X, obs NULL, plus fixed cod_pedcompra 12,
            ' where all are columns of the table, gives insert (descricao,cod_pedcompra). obs is
            ' left out so its default applies.
            wn_codigo = CInt(wsb_escalar(cm, "insert into " & wc_tabela & " (" & String.Join(",", wo_valores.Keys) & ") values (@p" & String.Join(",@p", wo_valores.Keys) & "); select cast(scope_identity() as int)", wo_par.ToArray))
        ElseIf wo_valores.Count > 0 Then
            wo_par.AddRange({"pcodigo_linha", wn_codigo})
            wsb_exec(cm, "update " & wc_tabela & " set " & String.Join(",", wo_valores.Keys.Select(Function(k) k & "=@p" & k)) & " where codigo=@pcodigo_linha", wo_par.ToArray)
        End If
        Return wn_codigo
    End Function

    ' Brings quantity, balance and total of the purchase order to the sum of its items.
    Private Sub wsb_totaliza_pedcompra(cm As SqlCommand, wn_codigo As Integer)
        ' All three totals are recomputed from the items, not adjusted. For example, items of 10
        ' at 5.00 and 4 at 20.00 give qtde 14 and vltotal 130.00.
        wsb_exec(cm, "update pedcompra set qtde=(select isnull(sum(qtde),0) from pedcompra_item where cod_pedcompra=@pcodigo),saldo=(select isnull(sum(saldo),0) from pedcompra_item where cod_pedcompra=@pcodigo),vltotal=(select isnull(sum(qtde*precocusto),0) from pedcompra_item where cod_pedcompra=@pcodigo) where codigo=@pcodigo", "pcodigo", wn_codigo)
    End Sub

    ' Received goods into the store's stock, with their stock movement (type 1) tied to the receipt.
    Private Sub wsb_entrada_estoque(cm As SqlCommand, wn_loja As Object, wn_produto As Object, wn_modelo As Object, wn_qtde As Object, wd_data As Date, wn_relacao As Object)
        Dim wo() As Object = {"pqtde", wn_qtde, "pcod_loja", wn_loja, "pcod_produto", wn_produto, "pcod_modelo", wn_modelo}
        If wsb_exec(cm, "update estoque set qtde=qtde+@pqtde where cod_loja=@pcod_loja and cod_produto=@pcod_produto", wo) = 0 Then
            wsb_exec(cm, "insert into estoque (cod_loja,cod_produto,cod_modelo,cod_marca,qtde) select @pcod_loja,@pcod_produto,codigo,cod_marca,@pqtde from modelo where codigo=@pcod_modelo", wo)
        End If
        wsb_exec(cm, "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,1,@pqtde,@pcod_relacao)",
                 "pdtmovimento", wd_data, "pcod_loja", wn_loja, "pcod_produto", wn_produto, "pcod_modelo", wn_modelo, "pqtde", wn_qtde, "pcod_relacao", wn_relacao)
    End Sub

    ' Saves the purchase order (tbPedcompra, one row; codigo 0 is new) and its items; codigo returns the order.
    Public Function frmPedidoCompra_salvar(ByVal wn_registro As Integer, ByVal tbPedcompra As DataTable, ByVal tbPedcompra_item As DataTable, ByVal tbModelo As DataTable, ByVal wn_coefbonificacao As Single) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The order header is inserted or updated first,
                                           ' because the items need its code.
                                           Dim wn_codigo As Integer = wsb_salvar_linha(cm, "pedcompra", tbPedcompra.Rows(0))
                                           For Each dr As DataRow In tbPedcompra_item.Rows
                                               ' Deleted rows are skipped, since their fields
                                               ' cannot be read. Such rows are not deleted from the
                                               ' database here.
                                               If dr.RowState = DataRowState.Deleted Then Continue For
                                               ' Each item is forced onto this order through the
                                               ' fixed cod_pedcompra, and items with codigo 0 are
                                               ' inserted.
                                               wsb_salvar_linha(cm, "pedcompra_item", dr, "cod_pedcompra", wn_codigo)
                                           Next
                                           ' Totals are recomputed after all items, so the header
                                           ' matches what was just saved.
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function

    Public Function frmAlteraQuantidadePedCompra_alterar_quantidade(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_codigopedidoitem As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_qtde As Integer, ByVal wn_saldo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The item is changed only when it belongs to the given
                                           ' order. Otherwise nothing changes, and the totals are
                                           ' still recomputed.
                                           wsb_exec(cm, "update pedcompra_item set qtde=@pqtde,saldo=@psaldo where codigo=@pcodigo and cod_pedcompra=@pcod_pedcompra", "pqtde", wn_qtde, "psaldo", wn_saldo, "pcodigo", wn_codigopedidoitem, "pcod_pedcompra", wn_codigo)
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                       End Sub)
    End Function

    ' tbAlteracoes: codigo (item), qtde, saldo.
    Public Function frmAlteraQuantidadePedCompra_lista(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbAlteracoes As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbAlteracoes.Rows
                                               ' Each change is tied to the order by cod_pedcompra.
                                               ' The totals are recomputed once, after the whole
                                               ' list.
                                               wsb_exec(cm, "update pedcompra_item set qtde=@pqtde,saldo=@psaldo where codigo=@pcodigo and cod_pedcompra=@pcod_pedcompra", "pqtde", dr("qtde"), "psaldo", dr("saldo"), "pcodigo", dr("codigo"), "pcod_pedcompra", wn_codigo)
                                           Next
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                       End Sub)
    End Function

    ' Corrects a received quantity by wn_dif: the receipt item, the order item and the stock of the store that took it in.
    Public Function frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidade(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_codloja As Integer, ByVal wn_codigorecebeitem As Integer, ByVal wn_codigoproduto As Integer, ByVal wn_dif As Integer, ByVal wn_usuario As Integer, ByVal wn_codlojaestoque As Integer, ByVal wn_codigomodelo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' A negative wn_dif lowers the received amount. For
                                           ' example, -2 lowers recebido by 2 on the receipt item
                                           ' and on the order item, raises the order item's saldo
                                           ' by 2 and takes 2 from stock.
                                           wsb_exec(cm, "update pedcompra_recebeitens set recebido=isnull(recebido,0)+@pdif where codigo=@pcodigo", "pdif", wn_dif, "pcodigo", wn_codigorecebeitem)
                                           ' The order item is found by order, product and store,
                                           ' so every item matching the three is changed.
                                           wsb_exec(cm, "update pedcompra_item set recebido=isnull(recebido,0)+@pdif,saldo=isnull(saldo,0)-@pdif where cod_pedcompra=@pcod_pedcompra and cod_produto=@pcod_produto and cod_loja=@pcod_loja", "pdif", wn_dif, "pcod_pedcompra", wn_codigo, "pcod_produto", wn_codigoproduto, "pcod_loja", wn_codloja)
                                           If wsb_exec(cm, "update estoque set qtde=qtde+@pdif where cod_loja=@pcod_loja and cod_produto=@pcod_produto", "pdif", wn_dif, "pcod_loja", wn_codlojaestoque, "pcod_produto", wn_codigoproduto) = 0 Then
                                               ' When the stock store has no row for the product,
                                               ' one is created with wn_dif as its quantity.
                                               wsb_exec(cm, "insert into estoque (cod_loja,cod_produto,cod_modelo,qtde) values (@pcod_loja,@pcod_produto,@pcod_modelo,@pdif)", "pcod_loja", wn_codlojaestoque, "pcod_produto", wn_codigoproduto, "pcod_modelo", wn_codigomodelo, "pdif", wn_dif)
                                           End If
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                       End Sub)
    End Function

    ' Adds the sizes (tbtamanho_marcar: cod_produto, cod_tamanho) of a colour to the order for each marked store (codigo).
    Public Function frmIncluirTamanhoPedidoMultiplo_salvar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal wn_precocustobruto As Single, ByVal wn_precocusto As Single, ByVal wn_precovenda As Single, ByVal wn_qtde As Integer, ByVal wn_cod_modelo As Integer, ByVal wn_cod_modelocor As Integer, ByVal wn_cod_cor As Integer, ByVal tbloja_marcar As DataTable, ByVal tbtamanho_marcar As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dl As DataRow In tbloja_marcar.Rows
                                               For Each dt As DataRow In tbtamanho_marcar.Rows
                                                   ' One item per store and size, each with saldo equal
                                                   ' to qtde and nothing received. For example, 3
                                                   ' stores and 4 sizes insert 12 items.
                                                   wsb_exec(cm, "insert into pedcompra_item (cod_pedcompra,cod_loja,cod_modelo,cod_modelocor,cod_cor,cod_produto,cod_tamanho,precocustobruto,precocusto,precovenda,qtde,saldo,recebido) values (@pcod_pedcompra,@pcod_loja,@pcod_modelo,@pcod_modelocor,@pcod_cor,@pcod_produto,@pcod_tamanho,@pprecocustobruto,@pprecocusto,@pprecovenda,@pqtde,@pqtde,0)",
                                                            "pcod_pedcompra", wn_codigo, "pcod_loja", dl("codigo"), "pcod_modelo", wn_cod_modelo, "pcod_modelocor", wn_cod_modelocor, "pcod_cor", wn_cod_cor, "pcod_produto", dt("cod_produto"), "pcod_tamanho", dt("cod_tamanho"),
                                                            "pprecocustobruto", wn_precocustobruto, "pprecocusto", wn_precocusto, "pprecovenda", wn_precovenda, "pqtde", wn_qtde)
                                               Next
                                           Next
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                       End Sub)
    End Function

    ' Removes the order items in the list (codigo) that nothing was received of.
    Public Function frmPedidosAjustaes_excluir_produto(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wc_codigopedido As String, ByVal wn_usuario As Integer, ByVal tbPedcompra_item_ajustes As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbPedcompra_item_ajustes.Rows
                                               ' Only items with nothing received are deleted. An
                                               ' item already received affects 0 rows and throws,
                                               ' which rolls back every deletion of the list.
                                               If wsb_exec(cm, "delete from pedcompra_item where codigo=@pcodigo and cod_pedcompra=@pcod_pedcompra and isnull(recebido,0)=0", "pcodigo", dr("codigo"), "pcod_pedcompra", wn_codigo) = 0 Then
                                                   Throw New Exception("Produto já recebido não pode ser excluído do pedido " & wc_codigopedido & ".")
                                               End If
                                           Next
                                           wsb_totaliza_pedcompra(cm, wn_codigo)
                                       End Sub)
    End Function

    ' Saves a bill: header (tbCabecalho, one row), instalments to insert, change and delete, and the linked purchase orders (cod_pedido);
    ' wl_baixar pays the new instalments at once. codigo returns the bill.
    Public Function frmNotasLancar_Salvar(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal wl_alteroupedido As Boolean, ByVal tbCabecalho As DataTable, ByVal tbTituloIncluir As DataTable, ByVal tbTituloAlterar As DataTable, ByVal tbTituloExcluir As DataTable, ByVal tbPedido As DataTable, ByVal wl_baixar As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           Dim wn_codigo As Integer = wn_codigonota
                                           ' The header is saved when it changed or when the bill
                                           ' is new. Otherwise the bill code passed in is used as
                                           ' it is.
                                           If wl_alteroucabecalho Or wn_codigo = 0 Then
                                               ' The entry screen's header has no codigo: an edited bill is changed in place by the code it was opened with.
                                               If Not tbCabecalho.Columns.Contains("codigo") Then tbCabecalho.Columns.Add("codigo", GetType(Integer))
                                               tbCabecalho.Rows(0)("codigo") = wn_codigo
                                               ' Only a new bill gets dtlanca set to today. Screen
                                               ' columns that cp_nota does not have, such as
                                               ' descricaoextrato, are ignored by wsb_salvar_linha.
                                               wn_codigo = wsb_salvar_linha(cm, "cp_nota", tbCabecalho.Rows(0), If(wn_codigo = 0, New Object() {"dtlanca", Today}, New Object() {}))
                                           End If
                                           If wl_alteroutitulo Then
                                               ' Titles are deleted first, then changed, then
                                               ' inserted.
                                               For Each dr As DataRow In tbTituloExcluir.Rows
                                                   wsb_exec(cm, "delete from cp_titulo where codigo=@pcodigo", "pcodigo", dr("codigo"))
                                               Next
                                               For Each dr As DataRow In tbTituloAlterar.Rows
                                                   ' A new instalment (codigo 0) also listed as changed is stored once, from tbTituloIncluir.
                                                   If CInt(dr("codigo")) = 0 Then Continue For
                                                   wsb_salvar_linha(cm, "cp_titulo", dr, "cod_nota", wn_codigo)
                                               Next
                                               For Each dr As DataRow In tbTituloIncluir.Rows
                                                   ' The code is forced to 0 so wsb_salvar_linha
                                                   ' inserts. Each new title starts in status 1 on this
                                                   ' bill.
                                                   If tbTituloIncluir.Columns.Contains("codigo") Then dr("codigo") = 0
                                                   Dim wn_titulo As Integer = wsb_salvar_linha(cm, "cp_titulo", dr, "cod_nota", wn_codigo, "cod_status", 1)
                                                   If Not wl_baixar Then Continue For
                                                   ' Paying at once sets the payment to the due date
                                                   ' and the amount paid to the original value, with
                                                   ' status 2 and today as the settlement date.
                                                   wsb_exec(cm, "update cp_titulo set dtpagamento=dtvencimento,dtbaixa=@phoje,vlpago=vloriginal,cod_status=2 where codigo=@pcodigo", "phoje", Today, "pcodigo", wn_titulo)
                                                   ' The payment's debit on the account's statement, with the running balance, as frmTitulo_Pagar_Multiplo_Confirma posts it.
                                                   Dim wn_saldo As Decimal = wsb_saldo_conta(cm, dr("cod_cc")) - CDec(dr("vloriginal"))
                                                   ' Example: a last saldo of 1000 and a title of 250
                                                   ' give a debit row with valord 250 and saldo 750.
                                                   ' The description and user come from the header row,
                                                   ' which must have descricaoextrato and cod_usuario.
                                                   wsb_exec(cm, "insert into cp_extrato (descricao,data,hora,cod_cc,cod_titulo,cod_usuario,tipodc,valorc,valord,saldo) values (@pdescricao,@pdata,@phora,@pcod_cc,@pcod_titulo,@pcod_usuario,@ptipodc,@pvalorc,@pvalord,@psaldo)",
                                                            "pdescricao", tbCabecalho.Rows(0)("descricaoextrato"), "pdata", Today, "phora", strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2), "pcod_cc", dr("cod_cc"), "pcod_titulo", wn_titulo,
                                                            "pcod_usuario", tbCabecalho.Rows(0)("cod_usuario"), "ptipodc", "D", "pvalorc", 0, "pvalord", dr("vloriginal"), "psaldo", wn_saldo)
                                               Next
                                           End If
                                           If wl_alteroupedido Then
                                               ' Linked purchase orders are replaced as a whole
                                               ' when they changed.
                                               wsb_exec(cm, "delete from cp_notapedido where cod_nota=@pcod_nota", "pcod_nota", wn_codigo)
                                               For Each dr As DataRow In tbPedido.Rows
                                                   wsb_exec(cm, "insert into cp_notapedido (cod_nota,cod_pedido) values (@pcod_nota,@pcod_pedido)", "pcod_nota", wn_codigo, "pcod_pedido", dr("cod_pedido"))
                                               Next
                                           End If
                                           rr("codigo") = wn_codigo
                                       End Sub)
    End Function
#End Region

#Region "NF-e e gráfico"
    Public Function frmNFE_AlterarStatus(ByVal wn_registro As Integer, ByVal wn_status As Integer, ByVal tbCodigos As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbCodigos.Rows
                                               ' Every listed repository entry gets the same
                                               ' status.
                                               wsb_exec(cm, "update repositorio_nfe set cod_status=@pcod_status where codigo=@pcodigo", "pcod_status", wn_status, "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function

    Public Function frmNFE_ExcluirRepositorio(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Deletes the repository entry with no further check.
                                           wsb_exec(cm, "delete from repositorio_nfe where codigo=@pcodigo", "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    ' Clears the purchase order links of the received invoice (xped) so it can be reconciled again.
    Public Function frmNFE_LimparConciliacao(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The status goes back to 1 and the store and supplier
                                           ' address links are cleared along with xped.
                                           wsb_exec(cm, "update repositorio_nfe set xped='',cod_status=1,cod_lojaconcilia=null,cod_chavefornecedorendereco=null where codigo=@pcodigo", "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    ' Turns the detailed NFC-e issuing of the store over (wl_detalhado is the current setting); turned off, its stations go.
    Public Function frmNFE_EmissorDetalhadoSimNao(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wl_detalhado As Boolean) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The stored value is the opposite of wl_detalhado. For
                                           ' example, True turns the setting off and then deletes
                                           ' the store's stations, while False turns it on and
                                           ' keeps them.
                                           wsb_exec(cm, "update loja set nfcedetalhada=@pnfcedetalhada where codigo=@pcodigo", "pnfcedetalhada", Not wl_detalhado, "pcodigo", wn_codigoloja)
                                           If wl_detalhado Then wsb_exec(cm, "delete from nfe_emissordetalhado where cod_loja=@pcod_loja", "pcod_loja", wn_codigoloja)
                                       End Sub)
    End Function

    ' The issuer data of the store (tbLoja, one row with codigo) and its stations (tbDetalhe: cod_loja, estacao, cod_lojaesquema).
    Public Function frmNFE_AtualizarEmissor(ByVal wn_registro As Integer, ByVal tbLoja As DataTable, ByVal tbDetalhe As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' The store row is inserted or updated by the shared
                                           ' routine, and only the columns that loja has are
                                           ' written.
                                           Dim wn_codloja As Integer = wsb_salvar_linha(cm, "loja", tbLoja.Rows(0))
                                           ' regime_tributario (read by the SPED screens) follows the chosen regime: 'N' for the normal regime (3), 'S' for the Simples.
                                           wsb_exec(cm, "update loja set regime_tributario=case when cod_regime=3 then 'N' else 'S' end where codigo=@pcodigo", "pcodigo", wn_codloja)
                                           ' Stations are replaced as a whole: all are deleted,
                                           ' then one row is inserted per row of tbDetalhe, tied
                                           ' to this store.
                                           wsb_exec(cm, "delete from nfe_emissordetalhado where cod_loja=@pcod_loja", "pcod_loja", wn_codloja)
                                           For Each dr As DataRow In tbDetalhe.Rows
                                               wsb_exec(cm, "insert into nfe_emissordetalhado (cod_loja,estacao,cod_lojaesquema) values (@pcod_loja,@pestacao,@pcod_lojaesquema)", "pcod_loja", wn_codloja, "pestacao", dr("estacao"), "pcod_lojaesquema", dr("cod_lojaesquema"))
                                           Next
                                           rr("codigo") = wn_codloja
                                       End Sub)
    End Function

    ' tbLojas: codigo, ativarDistribuicao.
    Public Function frmNFE_LojasDistribuicao(ByVal wn_registro As Integer, ByVal tbLojas As DataTable) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           For Each dr As DataRow In tbLojas.Rows
                                               ' Each listed store gets its flag. Stores not in the
                                               ' table keep theirs.
                                               wsb_exec(cm, "update loja set ativardistribuicao=@pativar where codigo=@pcodigo", "pativar", dr("ativarDistribuicao"), "pcodigo", dr("codigo"))
                                           Next
                                       End Sub)
    End Function

    ' Keeps the XML read from the received invoice (the DataSet) with its repository entry.
    Public Function frmNFE_NfeGravarXMLRecebimento_DataSet(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal ds As DataSet) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' GetXml writes the whole DataSet, all its tables, as
                                           ' one XML text into xmlrecebimento.
                                           wsb_exec(cm, "update repositorio_nfe set xmlrecebimento=@pxml where codigo=@pcodigo", "pxml", ds.GetXml(), "pcodigo", wn_codigo)
                                       End Sub)
    End Function

    ' Sets the invoice totals to the sum of its items.
    Public Function frmNFE_AjsuteValorNotaVelmerex(ByVal wn_registro As Integer, ByVal wn_codigonota As Integer) As DataTable
        Return wsb_gravar(wn_registro, Sub(cm, rr)
                                           ' Products are summed first because tot_nota is
                                           ' computed from the new tot_produtos. For example,
                                           ' products 100, discount 10, freight 5 and no IPI or
                                           ' other costs give tot_nota 95.
                                           wsb_exec(cm, "update nfe_cabec set tot_produtos=(select isnull(sum(totalproduto),0) from nfe_itens where cod_cabec=@pcodigo) where codigo=@pcodigo", "pcodigo", wn_codigonota)
                                           wsb_exec(cm, "update nfe_cabec set tot_nota=isnull(tot_produtos,0)-isnull(tot_desconto,0)+isnull(tot_frete,0)+isnull(tot_ipi,0)+isnull(voutras,0) where codigo=@pcodigo", "pcodigo", wn_codigonota)
                                       End Sub)
    End Function

    ' Sales (venda_total) and stock (qtde_total) of all stores (venda_total, estoque_total) and of each chosen part alone
    ' (0 means not chosen): grupo_, genero_, marca_, categoria_, marcacategoria_ (both) and loja_ with _venda and _estoque.
    Public Function frmCR_GraficoComparativo_Filtrar(ByVal wn_registro As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_marca As Integer, ByVal wn_categoria As Integer, ByVal wn_grupo As Integer, ByVal wn_genero As Integer, ByVal wn_loja As Integer) As DataSet
        ' Sales are quantity times net price in the period, including the final day. Stock counts
        ' only positive quantities.
        Dim wc_venda As String = "select isnull(sum(venda_item.qtde*venda_item.precoliquido),0) as venda_total from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<@pfinal"
        Dim wc_estoque As String = "select isnull(sum(estoque.qtde),0) as qtde_total from estoque inner join modelo on estoque.cod_modelo=modelo.codigo where estoque.qtde>0"
        Dim wc_consultas As New List(Of String)({"venda_total", wc_venda, "estoque_total", wc_estoque})
        ' parte adds one sales query and one stock query named after the part, each with its own
        ' filter. This is why the store filter can differ between sales (venda_cabec) and stock
        ' (estoque).
        Dim parte = Sub(wc_nome As String, wc_filtrovenda As String, wc_filtroestoque As String) wc_consultas.AddRange({wc_nome & "_venda", wc_venda & wc_filtrovenda, wc_nome & "_estoque", wc_estoque & wc_filtroestoque})
        If wn_grupo <> 0 Then parte("grupo", " and modelo.cod_grupo=@pgrupo", " and modelo.cod_grupo=@pgrupo")
        If wn_genero <> 0 Then parte("genero", " and modelo.cod_genero=@pgenero", " and modelo.cod_genero=@pgenero")
        If wn_marca <> 0 Then parte("marca", " and modelo.cod_marca=@pmarca", " and modelo.cod_marca=@pmarca")
        If wn_categoria <> 0 Then parte("categoria", " and modelo.cod_categoria=@pcategoria", " and modelo.cod_categoria=@pcategoria")
        ' The combined brand and category pair is added only when both are chosen. For example,
        ' group 3 and store 2 chosen give venda_total, estoque_total, grupo_venda, grupo_estoque,
        ' loja_venda and loja_estoque.
        If wn_marca <> 0 AndAlso wn_categoria <> 0 Then parte("marcacategoria", " and modelo.cod_marca=@pmarca and modelo.cod_categoria=@pcategoria", " and modelo.cod_marca=@pmarca and modelo.cod_categoria=@pcategoria")
        If wn_loja <> 0 Then parte("loja", " and venda_cabec.cod_loja=@ploja", " and estoque.cod_loja=@ploja")
        ' Every query receives every parameter, including the ones for parts not chosen, and each
        ' uses only those in its own text.
        Return wsb_conjunto(wn_registro, wc_consultas.ToArray,
                            "pinicio", wd_inicio.Date, "pfinal", wd_final.Date.AddDays(1), "ploja", wn_loja, "pmarca", wn_marca, "pcategoria", wn_categoria, "pgrupo", wn_grupo, "pgenero", wn_genero)
    End Function
#End Region

End Module
