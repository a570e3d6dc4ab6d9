' Stands in for SQL Server: one client connection, its requests run on PostgreSQL and answered in TDS.
Imports System.Net.Sockets
Imports Npgsql
Imports NpgsqlTypes

Class Sessao
    Private ReadOnly cliente As TcpClient
    Private ReadOnly canal As TdsCanal
    Private ReadOnly cnPg As String
    Private pg As NpgsqlConnection
    Private tran As NpgsqlTransaction
    Private tranId As Long
    Private Shared proximoId As Long

    Sub New(c As TcpClient, conexaoPg As String)
        cliente = c
        canal = New TdsCanal(c.GetStream())
        cnPg = conexaoPg
    End Sub

    Sub Atender()
        Try
            Do
                Dim tipo As Byte, status As Byte
                Dim msg = canal.LerMensagem(tipo, status)
                ' Sessao: For a reset-connection flag, only the open transaction is rolled back.
                ' SQL Server's reset also clears the rest of the session state, such as temporary
                ' tables and SET options.
                If (status And (TdsCanal.ST_RESET Or TdsCanal.ST_RESET_TRAN)) <> 0 AndAlso tipo <> TdsCanal.LOGIN7 Then Desfazer()
                Dim r As New TdsResposta
                Select Case tipo
                    Case TdsCanal.PRELOGIN : PreLogin(r)
                    Case TdsCanal.LOGIN7 : Login(New Leitor(msg), r)
                    Case TdsCanal.LOTE
                        Dim l As New Leitor(msg)
                        l.PularCabecalhos()
                        Dim texto = l.Unicode((msg.Length - l.Pos) \ 2)
                        Executar(texto, New List(Of Parametro), r, False)
                    Case TdsCanal.RPC : Rpc(New Leitor(msg), r)
                    Case TdsCanal.TRANSACAO : Transacao(New Leitor(msg), r)
                    ' Sessao: Each request is answered before the next message is read, so an
                    ' attention finds nothing running and is only acknowledged. SQL Server would
                    ' cancel the request in progress.
                    Case TdsCanal.ATENCAO : r.Done(&HFD, TdsResposta.DONE_ATENCAO, 0, 0)
                    Case Else
                        r.Erro(50000, "requisição TDS " & tipo & " não suportada")
                        r.Done(&HFD, TdsResposta.DONE_ERRO, 0, 0)
                End Select
                canal.EnviarMensagem(TdsCanal.RESPOSTA, r.Bytes())
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            Desfazer()
            If pg IsNot Nothing Then pg.Dispose()
            cliente.Close()
        End Try
    End Sub

    Private Sub Desfazer()
        If tran IsNot Nothing Then
            Try
                tran.Rollback()
            Catch
            End Try
            tran = Nothing
        End If
    End Sub

    Private Sub PreLogin(r As TdsResposta)
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        Dim opcoes = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim pos = opcoes.Length * 5 + 1
        For i = 0 To opcoes.Length - 1
            r.w.Write(CByte(i))
            r.w.Write(CByte(pos >> 8)) : r.w.Write(CByte(pos And &HFF))
            r.w.Write(CByte(0)) : r.w.Write(CByte(opcoes(i).Length))
            pos += opcoes(i).Length
        Next
        r.w.Write(CByte(&HFF))
        For Each o In opcoes
            r.w.Write(o)
        Next
    End Sub

    Private Sub Login(l As Leitor, r As TdsResposta)
        ' Sessao: The user name and password in the login are never read, so any login succeeds
        ' whenever the PostgreSQL connection opens. SQL Server would authenticate them.
        Dim tamanho = BitConverter.ToInt32(l.b, 8)
        If tamanho >= 512 AndAlso tamanho <= 32767 Then canal.TamanhoPacote = tamanho
        Dim ib = BitConverter.ToUInt16(l.b, 68)
        Dim cch = BitConverter.ToUInt16(l.b, 70)
        Dim banco = Encoding.Unicode.GetString(l.b, ib, cch * 2)
        Try
            pg = New NpgsqlConnection(cnPg)
            pg.Open()
        Catch ex As Exception
            r.Erro(18456, "Login failed: " & ex.Message)
            r.Done(&HFD, TdsResposta.DONE_ERRO, 0, 0)
            Return
        End Try
        ' Sessao: The database named in the login is only echoed back, and every session uses the
        ' same PostgreSQL database. SQL Server would switch to that database or refuse the login.
        r.Login(If(banco = "", "master", banco), canal.TamanhoPacote)
    End Sub

    Private Sub Rpc(l As Leitor, r As TdsResposta)
        l.PularCabecalhos()
        Dim tamNome = l.U16()
        Dim procedimento As String
        If tamNome = &HFFFF Then
            ' Sessao: Among the numbered procedures, only id 10 (sp_executesql) is known. Others,
            ' such as sp_prepare or sp_execute, which SQL Server supports, end in error 2812.
            procedimento = If(l.U16() = 10, "sp_executesql", "?")
        Else
            procedimento = l.Unicode(tamNome)
        End If
        l.U16()
        Dim pars As New List(Of Parametro)
        Dim faltando As String = Nothing
        While Not l.Fim()
            Dim p As New Parametro With {.Nome = l.BVarchar()}
            Dim estado = l.U8()
            l.LerValor(p)
            ' Sessao: Only the default-value bit of the status is checked. Output parameters are
            ' read like inputs, and no value is ever returned for them as SQL Server would.
            If (estado And 2) <> 0 Then faltando = p.Nome
            pars.Add(p)
        End While
        If procedimento.ToLowerInvariant() <> "sp_executesql" OrElse pars.Count = 0 Then
            r.Erro(2812, "Could not find stored procedure '" & procedimento & "'.")
            r.Done(&HFE, TdsResposta.DONE_ERRO, 0, 0)
            Return
        End If
        Dim texto = CStr(pars(0).Valor)
        If faltando IsNot Nothing Then
            ' a parameter whose value is Nothing is sent as "default", which sp_executesql refuses
            r.Erro(8178, "The parameterized query '(" & CStr(pars(1).Valor) & ")" & texto & "' expects the parameter '" & faltando & "', which was not supplied.")
            r.Done(&HFE, TdsResposta.DONE_ERRO, 0, 0)
            Return
        End If
        Dim usuario = pars.Skip(2).ToList()
        For Each p In usuario
            p.Nome = p.Nome.TrimStart("@"c).ToLowerInvariant()
        Next
        Executar(texto, usuario, r, True)
    End Sub

    Private Sub Transacao(l As Leitor, r As TdsResposta)
        l.PularCabecalhos()
        Dim pedido = l.U16()
        Try
            Select Case pedido
                Case 5
                    Desfazer()
                    tran = pg.BeginTransaction()
                    tranId = Threading.Interlocked.Increment(proximoId)
                    r.TransacaoIniciada(tranId)
                Case 7, 8
                    If tran Is Nothing Then
                        r.Erro(3902, "The COMMIT/ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                        r.Done(&HFD, TdsResposta.DONE_ERRO, 0, 0)
                        Return
                    End If
                    Dim t = tran
                    tran = Nothing
                    If pedido = 7 Then t.Commit() Else t.Rollback()
                    r.TransacaoTerminada(If(pedido = 7, CByte(9), CByte(10)), tranId)
                ' Sessao: A save-transaction request, or any other code, is answered as a success
                ' without creating a savepoint, unlike SQL Server.
                Case Else
                    ' save point: not used by the program
            End Select
            r.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            r.Erro(50000, ex.Message)
            r.Done(&HFD, TdsResposta.DONE_ERRO, 0, 0)
        End Try
    End Sub

    ' Runs a T-SQL batch (translated) and writes its results; in a RPC the statements end with DONEINPROC/DONEPROC.
    Private Sub Executar(texto As String, pars As List(Of Parametro), r As TdsResposta, rpc As Boolean)
        Dim total As Long = -1
        Dim ok As Boolean
        Try
            Dim instrucoes = Traducao.Traduzir(texto)
            ok = RodarLista(instrucoes, pars, r, rpc, total)
        Catch ex As Exception
            r.Erro(50000, ex.Message)
            ok = False
        End Try
        Dim status = If(ok, 0, TdsResposta.DONE_ERRO)
        If rpc Then
            If total >= 0 Then r.Done(&HFF, TdsResposta.DONE_MAIS Or TdsResposta.DONE_CONTA, 0, total)
            r.StatusRetorno(If(ok, 0, -6))
            r.Done(&HFE, status, 0, 0)
        Else
            r.Done(&HFD, status Or If(total >= 0, TdsResposta.DONE_CONTA, 0), 0, Math.Max(total, 0))
        End If
    End Sub

    Private Function RodarLista(instrucoes As List(Of Instrucao), pars As List(Of Parametro), r As TdsResposta, rpc As Boolean, ByRef total As Long) As Boolean
        For Each ins In instrucoes
            If ins.Condicao IsNot Nothing Then
                Dim tabela As New List(Of Object())
                If Not Rodar(ins.Condicao, pars, r, rpc, total, tabela) Then Return False
                Dim existe = tabela.Count > 0 AndAlso Convert.ToBoolean(tabela(0)(0))
                If existe <> ins.Negada Then
                    If Not RodarLista(ins.Corpo, pars, r, rpc, total) Then Return False
                End If
            ElseIf ins.Sql <> "" Then
                If Not Rodar(ins, pars, r, rpc, total, Nothing) Then Return False
            End If
        Next
        Return True
    End Function

    Private Sub Comando(sql As String)
        Using c As New NpgsqlCommand(sql, pg, tran)
            c.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs one translated statement; rows go to r (or to captura when only the first value is wanted).
    Private Function Rodar(ins As Instrucao, pars As List(Of Parametro), r As TdsResposta, rpc As Boolean, ByRef total As Long, captura As List(Of Object())) As Boolean
        Dim ponto = tran IsNot Nothing
        Dim textual = False
        Do
            ' Sessao: In PostgreSQL one failed statement aborts the whole transaction, whereas in
            ' SQL Server most statement errors undo only that statement. The savepoint around each
            ' statement keeps the transaction usable after an error, as SQL Server would.
            If ponto Then Comando("savepoint tds_instrucao")
            Try
                Using c As New NpgsqlCommand(ins.Sql, pg, tran)
                    For Each p In pars
                        If ins.Sql.IndexOf("@" & p.Nome, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                        Dim np As New NpgsqlParameter(p.Nome, If(textual AndAlso p.Tipo = NpgsqlDbType.Unknown, NpgsqlDbType.Text, p.Tipo))
                        np.Value = If(p.Valor, DBNull.Value)
                        c.Parameters.Add(np)
                    Next
                    Using dr = c.ExecuteReader()
                        Do
                            If dr.FieldCount > 0 Then Resultado(dr, ins, r, rpc, captura)
                        Loop While dr.NextResult()
                        If dr.RecordsAffected >= 0 Then total = Math.Max(total, 0) + dr.RecordsAffected
                    End Using
                End Using
                If ponto Then Comando("release savepoint tds_instrucao")
                Return True
            Catch ex As PostgresException
                If ponto Then Comando("rollback to savepoint tds_instrucao")
                ' a parameter whose type nothing tells (e.g. only in a select list) goes as text
                If ex.SqlState = "42P18" AndAlso Not textual Then
                    textual = True
                    Continue Do
                End If
                ' Sessao: SQL states missing from NumeroErro all report 50000, not the specific
                ' number SQL Server would give.
                r.Erro(NumeroErro(ex.SqlState), ex.MessageText & If(ex.Detail <> "", " " & ex.Detail, ""))
                Return False
            End Try
        Loop
    End Function

    Private Shared Function NumeroErro(estado As String) As Integer
        Select Case estado
            Case "23505" : Return 2627
            Case "23503" : Return 547
            Case "23502" : Return 515
            Case "42P01" : Return 208
            Case "42703" : Return 207
            Case "42701", "42P07" : Return 2714
            Case Else : Return 50000
        End Select
    End Function

    Private Sub Resultado(dr As NpgsqlDataReader, ins As Instrucao, r As TdsResposta, rpc As Boolean, captura As List(Of Object()))
        Dim n = dr.FieldCount
        Dim linhas As New List(Of Object())
        While dr.Read()
            Dim v(n - 1) As Object
            For i = 0 To n - 1
                v(i) = If(dr.IsDBNull(i), Nothing, dr.GetValue(i))
            Next
            linhas.Add(v)
        End While
        If captura IsNot Nothing Then captura.AddRange(linhas) : Return
        Dim cols As New List(Of TdsColuna)
        For i = 0 To n - 1
            Dim c As New TdsColuna With {.Nome = ins.NomeOriginal(dr.GetName(i))}
            Dim tipo = dr.GetFieldType(i)
            Select Case tipo
                Case GetType(Boolean) : c.Tipo = TdsTipo.Bit
                Case GetType(Short) : c.Tipo = TdsTipo.Inteiro : c.Tamanho = 2
                Case GetType(Integer) : c.Tipo = TdsTipo.Inteiro
                Case GetType(Long)
                    ' count() and sum() of int are int in T-SQL
                    c.Tipo = TdsTipo.Inteiro
                    Dim j = i
                    ' Sessao: A bigint result column is sent as int unless one of its values falls
                    ' outside the int range. Its declared type can therefore change with the data,
                    ' unlike in SQL Server.
                    If linhas.Any(Function(x) x(j) IsNot Nothing AndAlso (CLng(x(j)) > Integer.MaxValue OrElse CLng(x(j)) < Integer.MinValue)) Then c.Tamanho = 8
                Case GetType(Decimal)
                    c.Tipo = TdsTipo.Decimal
                    Dim j = i
                    ' Sessao: The scale comes from the largest scale among the returned values,
                    ' and is 2 when there are no rows, rather than from the column's declared
                    ' scale as in SQL Server. For example, 1.5 and 2.125 give a scale of 3.
                    c.Escala = If(linhas.Count = 0, 2, linhas.Max(Function(x) If(x(j) Is Nothing, 0, (Decimal.GetBits(CDec(x(j)))(3) >> 16) And &HFF)))
                Case GetType(Double), GetType(Single) : c.Tipo = TdsTipo.Real
                Case GetType(Date) : c.Tipo = If(dr.GetDataTypeName(i) = "date", TdsTipo.Data, TdsTipo.DataHora)
                Case GetType(TimeSpan) : c.Tipo = TdsTipo.Hora
                Case GetType(Byte()) : c.Tipo = TdsTipo.Binario
                Case GetType(Guid) : c.Tipo = TdsTipo.Guid
                Case Else : c.Tipo = TdsTipo.Texto
            End Select
            cols.Add(c)
        Next
        r.Colunas(cols)
        For Each v In linhas
            r.Linha(cols, v)
        Next
        r.Done(If(rpc, CByte(&HFF), CByte(&HFD)), TdsResposta.DONE_MAIS Or TdsResposta.DONE_CONTA, &HC1, linhas.Count)
    End Sub
End Class
