' Stands in for SQL Server: translates the T-SQL the program sends into PostgreSQL (functions and operators in preparo.sql).

Enum TipoToken
    Palavra
    Texto
    Numero
    Param
    Simbolo
End Enum

Class Token
    Public Tipo As TipoToken
    Public Texto As String
    Public Original As String

    Function Baixo() As String
        Return If(Tipo = TipoToken.Palavra, Original.ToLowerInvariant(), Texto)
    End Function

    Function Eh(ParamArray palavras As String()) As Boolean
        If Tipo <> TipoToken.Palavra AndAlso Tipo <> TipoToken.Simbolo Then Return False
        Return palavras.Contains(Baixo())
    End Function
End Class

' One statement for PostgreSQL, or an IF [NOT] EXISTS (Condicao) with the statements of its body.
Class Instrucao
    Public Sql As String = ""
    Public Condicao As Instrucao
    Public Negada As Boolean
    Public Corpo As List(Of Instrucao)
    Public Nomes As New Dictionary(Of String, String)

    ' Column names come back from PostgreSQL in lower case; give them the spelling of the statement.
    Function NomeOriginal(nome As String) As String
        Dim o As String = Nothing
        If nome = "?column?" Then Return ""
        If Nomes.TryGetValue(nome.ToLowerInvariant(), o) Then Return o
        Return nome
    End Function
End Class

Module Traducao
    Private ReadOnly Reservadas As New HashSet(Of String) From {
        "all", "analyse", "analyze", "and", "any", "array", "as", "asc", "asymmetric", "both", "case", "cast", "check", "collate", "column",
        "constraint", "create", "current_date", "current_role", "current_time", "current_timestamp", "current_user", "default", "deferrable",
        "desc", "distinct", "do", "else", "end", "except", "false", "fetch", "for", "foreign", "from", "grant", "group", "having", "in",
        "initially", "intersect", "into", "lateral", "leading", "limit", "localtime", "localtimestamp", "not", "null", "offset", "on", "only",
        "or", "order", "placing", "primary", "references", "returning", "select", "session_user", "some", "symmetric", "table", "then", "to",
        "trailing", "true", "union", "unique", "user", "using", "variadic", "when", "where", "window", "with"}

    Private ReadOnly TiposTexto As New HashSet(Of String) From {"varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname"}
    Private ReadOnly TiposDdl As New HashSet(Of String) From {
        "varchar", "nvarchar", "char", "nchar", "text", "ntext", "bit", "datetime", "datetime2", "smalldatetime", "image", "varbinary",
        "float", "money", "smallmoney", "tinyint", "uniqueidentifier", "time", "int", "integer", "smallint", "bigint", "decimal", "numeric",
        "date", "real"}

    Function Tokens(sql As String) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim f = sql.IndexOf("*/", i + 2)
                i = If(f < 0, n, f + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim j = i + 1
                Do
                    Dim f = sql.IndexOf("'"c, j)
                    If f < 0 Then j = n : Exit Do
                    If f + 1 < n AndAlso sql(f + 1) = "'"c Then j = f + 2 : Continue Do
                    j = f + 1
                    Exit Do
                Loop
                r.Add(New Token With {.Tipo = TipoToken.Texto, .Texto = sql.Substring(i, j - i)})
                i = j
            ElseIf c = "["c OrElse c = """"c Then
                Dim f = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If f < 0 Then f = n
                Dim nome = sql.Substring(i + 1, f - i - 1)
                r.Add(New Token With {.Tipo = TipoToken.Palavra, .Original = nome, .Texto = Identificador(nome)})
                i = f + 1
            ElseIf c = "@"c AndAlso i + 1 < n AndAlso sql(i + 1) <> "@"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                    j += 1
                End While
                r.Add(New Token With {.Tipo = TipoToken.Param, .Texto = "@" & sql.Substring(i + 1, j - i - 1).ToLowerInvariant()})
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "$"c OrElse sql(j) = "#"c OrElse sql(j) = "@"c)
                    j += 1
                End While
                Dim p = sql.Substring(i, j - i)
                r.Add(New Token With {.Tipo = TipoToken.Palavra, .Original = p, .Texto = p})
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                End While
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                    j += 2
                    While j < n AndAlso Char.IsDigit(sql(j))
                        j += 1
                    End While
                End If
                r.Add(New Token With {.Tipo = TipoToken.Numero, .Texto = sql.Substring(i, j - i)})
                i = j
            Else
                Dim s As String = c
                If i + 1 < n AndAlso {"<>", "!=", ">=", "<=", "!<", "!>", "||", "::"}.Contains(sql.Substring(i, 2)) Then s = sql.Substring(i, 2)
                If s = "!<" Then s = ">="
                If s = "!>" Then s = "<="
                r.Add(New Token With {.Tipo = TipoToken.Simbolo, .Texto = s, .Original = s})
                i += s.Length
            End If
        End While
        Return r
    End Function

    Private Function Identificador(nome As String) As String
        Dim baixo = nome.ToLowerInvariant()
        If Text.RegularExpressions.Regex.IsMatch(baixo, "^[a-z_][a-z0-9_]*$") AndAlso Not Reservadas.Contains(baixo) Then Return baixo
        Return """" & baixo.Replace("""", """""") & """"
    End Function

    Function Traduzir(sql As String) As List(Of Instrucao)
        Dim t = Tokens(sql)
        Return Instrucoes(t, 0, t.Count)
    End Function

    Private Function Instrucoes(t As List(Of Token), ini As Integer, fim As Integer) As List(Of Instrucao)
        Dim lista As New List(Of Instrucao)
        Dim i = ini
        While i < fim
            If t(i).Eh(";") Then i += 1 : Continue While
            If t(i).Eh("if") Then
                Dim ins As New Instrucao
                Dim j = i + 1
                If j < fim AndAlso t(j).Eh("not") Then ins.Negada = True : j += 1
                ' Only IF [NOT] EXISTS is understood, and any other IF condition is refused with
                ' NotSupportedException, whereas SQL Server accepts any Boolean condition.
                If j >= fim OrElse Not t(j).Eh("exists") OrElse Not t(j + 1).Eh("(") Then Throw New NotSupportedException("IF sem EXISTS não suportado")
                Dim f = Fecha(t, j + 1)
                ins.Condicao = Montar(t, j + 2, f)
                ins.Condicao.Sql = "select exists (" & ins.Condicao.Sql & ")"
                j = f + 1
                Dim corpoFim As Integer
                If j < fim AndAlso t(j).Eh("begin") Then
                    Dim prof = 0
                    corpoFim = j
                    For k = j To fim - 1
                        If t(k).Eh("begin", "case") Then prof += 1
                        If t(k).Eh("end") Then prof -= 1
                        If prof = 0 Then corpoFim = k : Exit For
                    Next
                    ins.Corpo = Instrucoes(t, j + 1, corpoFim)
                    i = corpoFim + 1
                Else
                    corpoFim = FimInstrucao(t, j, fim)
                    ins.Corpo = Instrucoes(t, j, corpoFim)
                    i = corpoFim
                End If
                lista.Add(ins)
            Else
                Dim f = FimInstrucao(t, i, fim)
                Dim p = If(t(i).Eh("exec", "execute"), i + 1, i)
                If p < f AndAlso t(p).Tipo = TipoToken.Palavra AndAlso t(p).Baixo().StartsWith("sp_") AndAlso (p + 1 >= f OrElse Not t(p + 1).Eh("(")) Then
                    ' a call of a stored procedure: a function of the same name (preparo.sql)
                    Dim ins = Montar(t, p + 1, f)
                    ins.Sql = "select " & t(p).Baixo() & " (" & ins.Sql & ")"
                    lista.Add(ins)
                ElseIf t(i).Eh("alter") AndAlso Enumerable.Range(i, f - i).Any(Function(k) t(k).Eh("check", "nocheck") AndAlso k + 1 < f AndAlso t(k + 1).Eh("constraint")) Then
                    ' "alter table x check constraint y" of a generated script: constraints are always checked here
                ElseIf Not t(i).Eh("set", "use", "print") Then
                    ' session options (SET NOCOUNT, SET IDENTITY_INSERT, ...), USE and PRINT have no counterpart
                    lista.Add(Montar(t, i, f))
                End If
                i = f
            End If
        End While
        Return lista
    End Function

    ' End of the statement that starts at ini: a ";" or the first word that starts another statement.
    Private Function FimInstrucao(t As List(Of Token), ini As Integer, fim As Integer) As Integer
        Dim prof = 0
        Dim primeira = t(ini).Baixo()
        For k = ini To fim - 1
            If t(k).Eh("(") Then prof += 1
            If t(k).Eh(")") Then prof -= 1
            If prof <> 0 OrElse k = ini Then Continue For
            If t(k).Eh(";") Then Return k
            Dim anterior = t(k - 1).Baixo()
            Select Case t(k).Baixo()
                Case "insert", "create", "exec", "execute", "use", "print", "truncate", "declare"
                    Return k
                Case "if"
                    ' not the "if exists" of "drop table if exists"
                    If Not {"table", "index", "view", "column", "constraint"}.Contains(anterior) Then Return k
                Case "delete", "update"
                    If anterior <> "on" Then Return k
                Case "drop"
                    If primeira <> "alter" Then Return k
                Case "alter"
                    If anterior <> "," AndAlso primeira <> "alter" OrElse t(k + 1).Eh("table") Then Return k
                Case "set"
                    If primeira <> "update" AndAlso primeira <> "alter" Then Return k
                Case "select"
                    If primeira <> "insert" AndAlso Not {"union", "all", "except", "intersect"}.Contains(anterior) Then Return k
            End Select
        Next
        Return fim
    End Function

    Private Function Fecha(t As List(Of Token), abre As Integer) As Integer
        Dim prof = 0
        For k = abre To t.Count - 1
            If t(k).Eh("(") Then prof += 1
            If t(k).Eh(")") Then
                prof -= 1
                If prof = 0 Then Return k
            End If
        Next
        Throw New FormatException("parêntese sem fechamento")
    End Function

    Private Function Montar(t As List(Of Token), ini As Integer, fim As Integer) As Instrucao
        Dim ins As New Instrucao
        For k = ini To fim - 1
            If t(k).Tipo <> TipoToken.Palavra Then Continue For
            Dim baixo = t(k).Original.ToLowerInvariant()
            If k > ini AndAlso t(k - 1).Eh("as") OrElse Not ins.Nomes.ContainsKey(baixo) Then ins.Nomes(baixo) = t(k).Original
        Next
        Dim ddl = ini < fim AndAlso t(ini).Eh("create", "alter")
        Dim partes = Trad(t, ini, fim, ddl)
        If ddl AndAlso t(ini).Eh("alter") Then
            ' T-SQL "alter table x add a int, b int" is "add a int, add b int" in PostgreSQL
            Dim prof = 0
            For k = 0 To partes.Count - 2
                If partes(k) = "(" Then prof += 1
                If partes(k) = ")" Then prof -= 1
                If prof = 0 AndAlso partes(k) = "," AndAlso partes(k + 1).ToLowerInvariant() <> "add" Then partes(k) = ", add"
            Next
        End If
        Dim sb As New StringBuilder
        For Each p In partes
            If sb.Length > 0 AndAlso p <> "." AndAlso Not sb.ToString().EndsWith(".") Then sb.Append(" ")
            sb.Append(p)
        Next
        ins.Sql = sb.ToString()
        Return ins
    End Function

    Private Function Argumentos(t As List(Of Token), ini As Integer, fim As Integer) As List(Of Integer())
        Dim r As New List(Of Integer())
        Dim prof = 0
        Dim inicio = ini
        For k = ini To fim - 1
            If t(k).Eh("(") Then prof += 1
            If t(k).Eh(")") Then prof -= 1
            If prof = 0 AndAlso t(k).Eh(",") Then r.Add({inicio, k}) : inicio = k + 1
        Next
        r.Add({inicio, fim})
        Return r
    End Function

    Private Function Tipo(t As List(Of Token), ini As Integer, fim As Integer) As String
        Dim nome = t(ini).Baixo()
        ' Every character type becomes citext, so comparisons ignore case. Declared lengths are
        ' dropped, so a value longer than varchar(n) is stored where SQL Server would refuse it.
        If TiposTexto.Contains(nome) Then Return "citext"
        Select Case nome
            Case "bit" : Return "boolean"
            ' datetime2 is cut to milliseconds here, though SQL Server keeps it to 100 nanoseconds
            ' by default.
            Case "datetime", "datetime2" : Return "timestamp(3)"
            Case "smalldatetime" : Return "timestamp(0)"
            Case "image", "varbinary", "binary" : Return "bytea"
            Case "float" : Return "double precision"
            Case "money", "smallmoney" : Return "numeric(19,4)"
            ' tinyint becomes smallint, so values below 0 or above 255, which SQL Server rejects
            ' for tinyint, are stored.
            Case "tinyint" : Return "smallint"
            Case "uniqueidentifier" : Return "uuid"
            Case "time" : Return "time"
        End Select
        Return String.Join("", t.Skip(ini).Take(fim - ini).Select(Function(x) x.Texto))
    End Function

    Private Function Trad(t As List(Of Token), ini As Integer, fim As Integer, ddl As Boolean) As List(Of String)
        Dim r As New List(Of String)
        Dim limite As List(Of String) = Nothing
        Dim retorno As List(Of String) = Nothing
        Dim bloqueio = False
        Dim ordem = False
        Dim i = ini
        While i < fim
            Dim tk = t(i)
            Dim baixo = tk.Baixo()
            ' SQL Server sorts NULLs lowest: first ascending, last descending
            If ordem AndAlso (tk.Eh(",", "union", "except", "intersect", "for", "option", "offset", "fetch")) Then
                r.Add(If(r(r.Count - 1).ToLowerInvariant() = "desc", "nulls last", "nulls first"))
                ordem = tk.Eh(",")
            End If
            If Not ddl AndAlso baixo = "by" AndAlso i > ini AndAlso t(i - 1).Eh("order") Then ordem = True
            If tk.Eh("(") Then
                Dim j = Fecha(t, i)
                r.Add("(")
                r.AddRange(Trad(t, i + 1, j, ddl))
                r.Add(")")
                i = j + 1
                Continue While
            End If
            If tk.Tipo <> TipoToken.Palavra Then
                r.Add(tk.Texto)
                i += 1
                Continue While
            End If
            Dim chamada = i + 1 < fim AndAlso t(i + 1).Eh("(")
            If chamada AndAlso {"isnull", "iif", "convert", "cast", "datediff", "dateadd", "datepart", "identity"}.Contains(baixo) Then
                Dim j = Fecha(t, i + 1)
                Dim a = Argumentos(t, i + 2, j)
                Select Case baixo
                    Case "isnull"
                        r.Add("isnull (") : r.AddRange(Trad(t, i + 2, j, ddl)) : r.Add(")")
                    Case "iif"
                        r.Add("( case when") : r.AddRange(Trad(t, a(0)(0), a(0)(1), ddl))
                        r.Add("then") : r.AddRange(Trad(t, a(1)(0), a(1)(1), ddl))
                        r.Add("else") : r.AddRange(Trad(t, a(2)(0), a(2)(1), ddl)) : r.Add("end )")
                    Case "convert"
                        ' Only style 103 is honoured. Any other style argument of CONVERT is
                        ' dropped and a plain cast is made, while SQL Server formats or parses by
                        ' the given style.
                        If a.Count > 2 AndAlso t(a(2)(0)).Texto = "103" Then
                            r.Add("convert103 (") : r.AddRange(Trad(t, a(1)(0), a(1)(1), ddl)) : r.Add(")")
                        Else
                            r.Add("cast (") : r.AddRange(Trad(t, a(1)(0), a(1)(1), ddl))
                            r.Add("as") : r.Add(Tipo(t, a(0)(0), a(0)(1))) : r.Add(")")
                        End If
                    Case "cast"
                        Dim comoPos = -1
                        Dim prof = 0
                        For k = i + 2 To j - 1
                            If t(k).Eh("(") Then prof += 1
                            If t(k).Eh(")") Then prof -= 1
                            If prof = 0 AndAlso t(k).Eh("as") Then comoPos = k
                        Next
                        Dim destino = Tipo(t, comoPos + 1, j)
                        ' T-SQL truncates a number cast to int; PostgreSQL rounds it
                        Dim inteiro = {"int", "integer", "smallint", "bigint"}.Contains(destino.ToLowerInvariant())
                        r.Add(If(inteiro, "cast ( trunca (", "cast (")) : r.AddRange(Trad(t, i + 2, comoPos, ddl))
                        r.Add(If(inteiro, ") as", "as")) : r.Add(destino) : r.Add(")")
                    Case "identity"
                        ' The seed and increment of IDENTITY are ignored, so the column starts at
                        ' 1 and steps by 1, where SQL Server uses the given values.
                        r.Add("generated by default as identity")
                    Case Else
                        r.Add(baixo & " ( '" & t(a(0)(0)).Baixo() & "'")
                        For Each x In a.Skip(1)
                            r.Add(",") : r.AddRange(Trad(t, x(0), x(1), ddl))
                        Next
                        r.Add(")")
                End Select
                i = j + 1
                Continue While
            End If
            If baixo = "top" AndAlso i > ini AndAlso t(i - 1).Eh("select", "distinct") Then
                If t(i + 1).Eh("(") Then
                    Dim j = Fecha(t, i + 1)
                    limite = New List(Of String) From {"("}
                    limite.AddRange(Trad(t, i + 2, j, ddl))
                    limite.Add(")")
                    i = j + 1
                Else
                    limite = New List(Of String) From {t(i + 1).Texto}
                    i += 2
                End If
                ' PERCENT is skipped, so TOP 10 PERCENT returns at most 10 rows instead of SQL
                ' Server's ten percent of the rows.
                If i < fim AndAlso t(i).Eh("percent") Then i += 1
                Continue While
            End If
            If chamada AndAlso baixo = "scope_identity" Then
                ' the identity of this batch's last insert; another batch (command) has none
                r.Add(If(t.Take(i).Any(Function(x) x.Eh("insert")), "lastval ( )", "cast ( null as bigint )"))
                i = Fecha(t, i + 1) + 1
                Continue While
            End If
            If Not ddl AndAlso baixo = "with" AndAlso i + 2 < fim AndAlso t(i + 1).Eh("(") AndAlso t(i + 2).Eh("updlock", "rowlock", "holdlock", "nolock") Then
                ' table hints: UPDLOCK keeps the rows read for this transaction's update
                Dim j = Fecha(t, i + 1)
                ' Only UPDLOCK has an effect; NOLOCK, ROWLOCK and HOLDLOCK are dropped. So NOLOCK
                ' reads no uncommitted rows, and HOLDLOCK takes no serializable range lock as it
                ' does in SQL Server.
                bloqueio = bloqueio OrElse Enumerable.Range(i + 2, j - i - 2).Any(Function(k) t(k).Eh("updlock"))
                i = j + 1
                Continue While
            End If
            If baixo = "output" AndAlso i + 1 < fim AndAlso t(i + 1).Eh("inserted") Then
                ' "output inserted.x" of an insert is PostgreSQL's "returning x"
                Dim j = i + 1
                While j < fim AndAlso Not t(j).Eh("values", "select", "default")
                    j += 1
                End While
                retorno = New List(Of String) From {"returning"}
                retorno.AddRange(Trad(t, i + 1, j, ddl).Where(Function(x) x <> "inserted" AndAlso x <> "."))
                i = j
                Continue While
            End If
            If baixo = "dbo" AndAlso i + 1 < fim AndAlso t(i + 1).Eh(".") Then
                i += 2
                Continue While
            End If
            If ddl AndAlso baixo = "with" AndAlso i + 1 < fim Then
                ' index options and "with check" of a generated script
                If t(i + 1).Eh("(") Then i = Fecha(t, i + 1) + 1 : Continue While
                ' WITH NOCHECK is dropped too, so a constraint added here is checked against
                ' existing rows, which SQL Server skips under NOCHECK.
                If t(i + 1).Eh("check", "nocheck") Then i += 2 : Continue While
            End If
            If ddl AndAlso baixo = "textimage_on" Then
                i += 2
                Continue While
            End If
            Select Case baixo
                Case "asc"
                    If Not ddl Then r.Add(tk.Texto)
                Case "delete"
                    r.Add("delete")
                    If i + 1 < fim AndAlso Not t(i + 1).Eh("from") Then r.Add("from")
                Case "insert"
                    r.Add("insert")
                    If i + 1 < fim AndAlso Not t(i + 1).Eh("into") Then r.Add("into")
                Case "constraint"
                    r.Add("constraint")
                    If i + 1 < fim Then r.Add("""" & t(i + 1).Original.Replace("""", """""") & """") : i += 1
                Case "clustered", "nonclustered"
                Case Else
                    If ddl AndAlso TiposDdl.Contains(baixo) AndAlso i >= 2 AndAlso t(i - 1).Tipo = TipoToken.Palavra AndAlso
                        (t(i - 2).Eh("(", ",", "add", "column")) Then
                        ' a column's type in create/alter table
                        Dim f = i + 1
                        If chamada Then f = Fecha(t, i + 1) + 1
                        Dim pg = Tipo(t, i, f)
                        r.Add(pg)
                        i = f
                        Continue While
                    ElseIf baixo = "on" AndAlso i + 1 < fim AndAlso t(i + 1).Baixo() = "primary" AndAlso (i + 2 >= fim OrElse Not t(i + 2).Eh("key")) Then
                        ' filegroup of create table
                        i += 2
                        Continue While
                    Else
                        r.Add(tk.Texto)
                    End If
            End Select
            i += 1
        End While
        If ordem Then r.Add(If(r(r.Count - 1).ToLowerInvariant() = "desc", "nulls last", "nulls first"))
        If limite IsNot Nothing Then
            r.Add("limit")
            r.AddRange(limite)
        End If
        If bloqueio Then r.Add("for update")
        If retorno IsNot Nothing Then r.AddRange(retorno)
        Return r
    End Function
End Module
