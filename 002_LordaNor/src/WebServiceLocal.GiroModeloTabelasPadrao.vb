Imports System.Data.SqlClient
Partial Module WebServiceLocal
    ''' <summary>
    ''' Builds a per-store turnover table for one model, or for one model-color when wn_codmodelocor
    ''' is not 0. Active stores come from loja, and stock and period sales totals are merged onto
    ''' them by store code. giro is the sales share of sales plus stock, as a percentage.
    ''' </summary>
    Function carrega_giro_modelo(ByVal wn_registro As Integer, ByVal wn_codmodelo As Integer, ByVal wd_dtincio As Date, ByVal wd_dtfinal As Date, ByVal wn_codmodelocor As Integer) As DataTable
        Dim cn As New SqlConnection
        Dim tbGiro As New DataTable("retorno")
        Dim tbEstoque As New DataTable("estoque")
        Dim tbVendas As New DataTable("vendas")
        Dim da As SqlDataAdapter

        cn.ConnectionString = string_conexao(wn_registro)

        Dim cm1 As New SqlCommand
        Dim cm2 As New SqlCommand
        Dim cm3 As New SqlCommand

        cm1.Connection = cn
        ' Every active store gets a row with estoque, vendas and giro starting at zero, so a store
        ' with no stock or no sales in the period still appears with zeros.
        cm1.CommandText = "select codigo,fantasia as loja,cast(0 as int) as estoque,cast(0 as int) as vendas,cast(0 as decimal) as giro from loja where ativo=1 order by codigo"

        cm2.Connection = cn
        ' With no model-color given, stock is summed over the whole model; otherwise the join to
        ' produto limits it to the products of that model-color.
        If wn_codmodelocor = 0 Then
            cm2.CommandText = "select sum(qtde) as total_estoque,cod_loja from estoque where cod_modelo=@pcod_modelo group by cod_loja"
            cm2.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm2.Parameters.Item("pcod_modelo").Value = wn_codmodelo
        Else
            cm2.CommandText = "select sum(qtde) as total_estoque,cod_loja from estoque inner join produto on estoque.cod_produto=produto.codigo where cod_modelocor=@pcod_modelocor group by cod_loja"
            cm2.Parameters.Add("pcod_modelocor", SqlDbType.Int)
            cm2.Parameters.Item("pcod_modelocor").Value = wn_codmodelocor
        End If


        cm3.Connection = cn
        ' Sales are counted by the header's dtvenda, with both ends of the range included. The
        ' model case reaches the model through modelo_cor, while the model-color case filters
        ' produto directly.
        If wn_codmodelocor = 0 Then
            cm3.CommandText = "select sum(venda_item.qtde) as total_venda,cod_loja from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and modelo_cor.cod_modelo=@pcod_modelo group by venda_cabec.cod_loja"
            cm3.Parameters.Add("pinicio", SqlDbType.Date)
            cm3.Parameters.Add("pfinal", SqlDbType.Date)
            cm3.Parameters.Add("pcod_modelo", SqlDbType.Int)
            cm3.Parameters.Item("pinicio").Value = wd_dtincio
            cm3.Parameters.Item("pfinal").Value = wd_dtfinal
            cm3.Parameters.Item("pcod_modelo").Value = wn_codmodelo
        Else
            cm3.CommandText = "select sum(venda_item.qtde) as total_venda,cod_loja from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where venda_cabec.dtvenda>=@pinicio and venda_cabec.dtvenda<=@pfinal and produto.cod_modelocor=@pcod_modelocor group by venda_cabec.cod_loja"
            cm3.Parameters.Add("pinicio", SqlDbType.Date)
            cm3.Parameters.Add("pfinal", SqlDbType.Date)
            cm3.Parameters.Add("pcod_modelocor", SqlDbType.Int)
            cm3.Parameters.Item("pinicio").Value = wd_dtincio
            cm3.Parameters.Item("pfinal").Value = wd_dtfinal
            cm3.Parameters.Item("pcod_modelocor").Value = wn_codmodelocor
        End If

        ' All three queries share one unopened connection, which SqlDataAdapter.Fill opens and
        ' closes by itself for each fill.
        Try
            da = New SqlDataAdapter(cm1)
            da.Fill(tbGiro)
            da = New SqlDataAdapter(cm2)
            da.Fill(tbEstoque)
            da = New SqlDataAdapter(cm3)
            da.Fill(tbVendas)
            Dim i1 As Integer
            Dim i2 As Integer
            ' Each stock total is copied to the first store row with the same code. Totals for
            ' stores missing from the active list are dropped.
            For i1 = 0 To tbEstoque.Rows.Count - 1
                For i2 = 0 To tbGiro.Rows.Count - 1
                    If tbEstoque.Rows(i1).Item("cod_loja") = tbGiro.Rows(i2).Item("codigo") Then
                        tbGiro.Rows(i2).Item("estoque") = tbEstoque.Rows(i1).Item("total_estoque")
                        Exit For
                    End If
                Next
            Next
            ' Sales totals are merged the same way; a store with no sales row keeps vendas at 0.
            For i1 = 0 To tbVendas.Rows.Count - 1
                For i2 = 0 To tbGiro.Rows.Count - 1
                    If tbVendas.Rows(i1).Item("cod_loja") = tbGiro.Rows(i2).Item("codigo") Then
                        tbGiro.Rows(i2).Item("vendas") = tbVendas.Rows(i1).Item("total_venda")
                        Exit For
                    End If
                Next
            Next
            ' Example: estoque 30 and vendas 10 give 10*100/(10+30) = 25. When both are 0, giro is
            ' set to 0 instead of dividing by zero.
            For i2 = 0 To tbGiro.Rows.Count - 1
                With tbGiro.Rows(i2)
                    If .Item("estoque") + .Item("vendas") = 0 Then
                        .Item("giro") = 0
                    Else
                        .Item("giro") = (.Item("vendas") * 100) / (.Item("vendas") + .Item("estoque"))
                    End If
                End With
            Next
            ' AcceptChanges marks the filled and edited rows as unchanged, so the returned table
            ' carries no pending edits.
            tbGiro.AcceptChanges()
        Catch ex As Exception
            ' Any failure in the queries or the merge returns a table without columns.
            tbGiro.Columns.Clear()
        End Try
        carrega_giro_modelo = tbGiro
    End Function
    ''' <summary>
    ''' Runs a batch of insert, update and delete statements inside one transaction. The statements
    ''' are described by tbTabelas rows (table, command, where column and value) and tbCampos rows
    ''' (table, field, type and typed values). Returns the one-row result table, whose codigo may
    ''' carry a key for the caller.
    ''' </summary>
    Function atualizar_tabelas_padrao(ByVal wn_registro As Integer, ByVal tbTabelas As DataTable, ByVal tbCampos As DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As DataTable
        ' Built once per call from the hour, minute and second of Now, so every HORASISTEMA field
        ' in the batch gets the same time.
        Dim xTime As String = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2) & ":" & Rotinas.strzeron(Second(Now), 2)
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New dsRetornoWeb.retornoDataTable
        retorno.Rows.Add()
        retorno.Rows(0).Item("mensagem") = ""
        retorno.Rows(0).Item("vf") = False
        retorno.Rows(0).Item("codigo") = 0
        Dim i1 As Integer
        Dim i2 As Integer
        Dim campo As String
        Dim valor As String
        Dim param As String
        Dim w_codigo As Integer = 0
        Dim ln_codigonovo As Integer = 0
        Dim erro_execucao As Boolean = False
        Dim l_tabela As Boolean
        ' Every field row must name a table present in tbTabelas. Otherwise the call returns an
        ' error before any connection is opened.
        For i2 = 0 To tbCampos.Rows.Count - 1
            l_tabela = False
            For i1 = 0 To tbTabelas.Rows.Count - 1
                If tbCampos.Rows(i2).Item("tabela") = tbTabelas.Rows(i1).Item("tabela") Then
                    l_tabela = True
                    Exit For
                End If
            Next
            If l_tabela = False Then
                retorno.Rows(0).Item("mensagem") = "ERRO DE DIGITAÇÃO DE COMANDO"
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
                Return retorno
            End If
        Next
        Dim cm As New SqlCommand
        Dim cm2 As New SqlCommand
        Dim tr As SqlTransaction
        cm.Connection = cn
        cm2.Connection = cn
        ' Reads the highest value of the key column. It runs inside the transaction, so it sees
        ' rows written by this batch.
        cm2.CommandText = "select top 1 " + nome_sql(wc_campocodigo) + " from " + nome_sql(wc_tabelacodigo) + " order by " + nome_sql(wc_campocodigo) + " desc"
        Try
            Rotinas.abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cm2.Transaction = tr
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            retorno.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0).Item("vf") = False
            Return retorno
        End Try
        Try
            campo = ""
            valor = ""
            param = ""
            ' Statements run in tbTabelas order, each executed as soon as it is built, so later
            ' statements see earlier ones' effects within the transaction.
            For i1 = 0 To tbTabelas.Rows.Count - 1
                With tbTabelas.Rows(i1)
                    ' cm is reused for every statement, so the previous statement's parameters
                    ' must be removed first.
                    cm.Parameters.Clear()
                    Select Case .Item("comando")
                        Case "insert"
                            campo = "insert into " & nome_sql(CStr(.Item("tabela"))) & " "
                        Case "update"
                            campo = "update " & nome_sql(CStr(.Item("tabela"))) & " set "
                        Case "delete"
                            campo = "delete from " & nome_sql(CStr(.Item("tabela"))) & " "
                        ' Any other command sets the error flag and leaves the statement loop at
                        ' once.
                        Case Else
                            erro_execucao = True
                            Exit For
                    End Select
                    ' Inside the field loop, w_codigo serves as a first-field flag that decides
                    ' whether a comma is needed.
                    w_codigo = 0
                    For i2 = 0 To tbCampos.Rows.Count - 1
                        If .Item("tabela") = tbCampos.Rows(i2).Item("tabela") Then
                            ' Parameter names use the field row's index in tbCampos, so they stay
                            ' unique across the batch. For example, an insert into t with fields a
                            ' and b at indexes 0 and 2 gives "insert into [t] ([a],[b]) values
                            ' (@p0,@p2)".
                            Dim pnome As String = "p" & i2.ToString()
                            Dim ncampo As String = nome_sql(CStr(tbCampos.Rows(i2).Item("campo")))
                            Select Case .Item("comando")
                                Case "insert"
                                    If w_codigo = 0 Then
                                        param = "(" & ncampo
                                        valor = "(@" & pnome
                                        w_codigo = 1
                                    Else
                                        param = param & "," & ncampo
                                        valor = valor & ",@" & pnome
                                    End If
                                Case "update"
                                    If w_codigo = 0 Then
                                        campo = campo & " " & ncampo & "=@" & pnome
                                        w_codigo = 1
                                    Else
                                        campo = campo & "," & ncampo & "=@" & pnome
                                    End If
                                ' A delete adds no text for its fields, but their parameters are
                                ' still added below; only the where clause limits the rows.
                                Case "delete"
                            End Select
                            Select Case tbCampos.Rows(i2).Item("tipo")
                                Case "Int"
                                    cm.Parameters.Add(pnome, SqlDbType.Int)
                                    ' An Int field whose vlint is -123456789 is sent as NULL.
                                    If tbCampos.Rows(i2).Item("vlint") = -123456789 Then
                                        cm.Parameters.Item(pnome).Value = DBNull.Value
                                    Else
                                        cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vlint")
                                    End If
                                Case "Date"
                                    ' DATASISTEMA sends today's date, NOW sends the current date
                                    ' and time, and NOW75 sends that time plus 75 minutes. Any
                                    ' other text sends vldate as a date.
                                    Select Case tbCampos.Rows(i2).Item("vlstring")
                                        Case "DATASISTEMA"
                                            cm.Parameters.Add(pnome, SqlDbType.Date)
                                            cm.Parameters.Item(pnome).Value = Today
                                        Case "NOW"
                                            cm.Parameters.Add(pnome, SqlDbType.DateTime)
                                            cm.Parameters.Item(pnome).Value = Now
                                        Case "NOW75"
                                            cm.Parameters.Add(pnome, SqlDbType.DateTime)
                                            cm.Parameters.Item(pnome).Value = Now.AddMinutes(75)
                                        Case Else
                                            cm.Parameters.Add(pnome, SqlDbType.Date)
                                            cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vldate")
                                    End Select
                                Case "String"
                                    cm.Parameters.Add(pnome, SqlDbType.VarChar)
                                    cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vlstring")
                                Case "Decimal"
                                    cm.Parameters.Add(pnome, SqlDbType.Decimal)
                                    cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vldecimal")
                                Case "Bit"
                                    cm.Parameters.Add(pnome, SqlDbType.Bit)
                                    cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vlbit")
                                Case "Time"
                                    cm.Parameters.Add(pnome, SqlDbType.Time)
                                    ' HORASISTEMA sends the time computed at the start of the
                                    ' call; any other text is passed as the Time value.
                                    If tbCampos.Rows(i2).Item("vlstring") = "HORASISTEMA" Then
                                        cm.Parameters.Item(pnome).Value = xTime
                                    Else
                                        cm.Parameters.Item(pnome).Value = tbCampos.Rows(i2).Item("vlstring")
                                    End If
                                ' An unknown type leaves the field loop, and the check after it
                                ' leaves the statement loop, so nothing more runs and the
                                ' transaction is rolled back.
                                Case Else
                                    erro_execucao = True
                                    Exit For
                            End Select
                        End If
                    Next i2
                    If erro_execucao Then Exit For
                    ' The where column is quoted like the other names, and its value is always
                    ' sent as an Int. With an empty where, an update or delete has no condition.
                    If .Item("where") <> "" Then
                        campo = campo & " where " & nome_sql(CStr(.Item("where"))) & "=@pwhere"
                        cm.Parameters.Add("pwhere", SqlDbType.Int)
                        cm.Parameters.Item("pwhere").Value = .Item("vlwhere")
                    End If
                    ' The field and value lists are closed here, after all of the table's fields
                    ' have been added.
                    If .Item("comando") = "insert" Then
                        param += ")"
                        valor += ")"
                        campo = campo + param + " values " + valor
                    End If
                    cm.CommandText = campo
                    ' A new row of the key table returns its code in the insert's own batch.
                    If .Item("comando") = "insert" AndAlso LCase(Trim(.Item("tabela"))) = LCase(Trim(wc_tabelacodigo)) Then
                        cm.CommandText = campo & "; select cast(scope_identity() as int)"
                        ' Each insert into the key table overwrites ln_codigonovo, so with several
                        ' such inserts the last identity is the one returned.
                        ln_codigonovo = cm.ExecuteScalar
                    Else
                        cm.ExecuteNonQuery()
                    End If
                End With
            Next i1
            ' A bad command or type rolls back the statements already executed in this call.
            If erro_execucao Then
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "ERRO DE DIGITAÇÃO DE COMANDO"
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            Else
                If wc_tabelacodigo <> "" Then
                    ' The exact literal VOLTARCHAVE, compared case-sensitively, returns
                    ' wn_voltarchave as codigo instead of reading a key from the database.
                    If wc_tabelacodigo = "VOLTARCHAVE" Then
                        w_codigo = wn_voltarchave
                    Else
                        ' The captured identity is preferred. Only when it is 0 does the
                        ' highest-key query run, and it runs before the commit.
                        w_codigo = If(ln_codigonovo <> 0, ln_codigonovo, cm2.ExecuteScalar)
                    End If
                End If
                tr.Commit()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = ""
                retorno.Rows(0).Item("vf") = True
                retorno.Rows(0).Item("codigo") = w_codigo
            End If
        Catch ex As Exception
            Try
                tr.Rollback()
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = mensagem_erro_comum(wn_registro, ex.Message, True)
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0
            Catch exx As Exception
                Rotinas.fechar_cn(cn)
                retorno.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0).Item("vf") = False
                retorno.Rows(0).Item("codigo") = 0

            End Try
        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Trims each dot-separated part of a name and quotes it as an identifier, so "dbo.loja"
    ''' becomes "[dbo].[loja]". QuoteIdentifier doubles any closing bracket inside a part, so a part
    ''' can't end its identifier early.
    ''' </summary>
    Private Function nome_sql(ByVal nome As String) As String
        Dim cb As New SqlCommandBuilder
        Dim partes() As String = nome.Split("."c)
        For i As Integer = 0 To partes.Length - 1
            partes(i) = cb.QuoteIdentifier(partes(i).Trim())
        Next
        Return String.Join(".", partes)
    End Function

End Module
