' Stands in for SQL Server: starts the TDS server on 127.0.0.1, or (--init) runs a T-SQL script on PostgreSQL.
Imports System.Net
Imports System.Net.Sockets
Imports Npgsql

Module Programa
    Function Main(args As String()) As Integer
        Dim porta = 1433
        Dim cnPg = "Host=127.0.0.1;Port=5432;Username=lordanor;Password=lordanor;Database=lordanor"
        Dim script As String = Nothing
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--porta" : porta = CInt(args(i + 1))
                Case "--pg" : cnPg = args(i + 1)
                Case "--init" : script = args(i + 1)
            End Select
        Next
        If script IsNot Nothing Then Return Carregar(script, cnPg)

        AcertarIdentidades(cnPg)
        Dim ouvinte As New TcpListener(IPAddress.Loopback, porta)
        ouvinte.Start()
        Console.WriteLine("SqlServer (TDS -> PostgreSQL) ouvindo em 127.0.0.1:" & porta)
        Do
            Dim c = ouvinte.AcceptTcpClient()
            c.NoDelay = True
            Dim s As New Sessao(c, cnPg)
            Dim th As New Threading.Thread(AddressOf s.Atender) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ' Runs a T-SQL script (batches separated by lines GO) through the translator.
    Function Carregar(arquivo As String, cnPg As String) As Integer
        Dim lotes As New List(Of String)
        Dim atual As New StringBuilder
        For Each l In File.ReadAllLines(arquivo, Encoding.UTF8)
            ' Programa (SqlServer): Only a line holding just GO ends a batch. sqlcmd also accepts
            ' "GO n", which repeats the batch, but here such a line is kept inside the batch as
            ' text.
            If l.Trim().Equals("go", StringComparison.OrdinalIgnoreCase) Then
                lotes.Add(atual.ToString()) : atual.Clear()
            Else
                atual.AppendLine(l)
            End If
        Next
        lotes.Add(atual.ToString())
        Using cn As New NpgsqlConnection(cnPg)
            cn.Open()
            ' Programa (SqlServer): The whole script runs in one transaction, and the first
            ' failing batch returns before Commit, so none of the script is kept. sqlcmd without
            ' -b instead goes on with the next batch, and each earlier batch stays done.
            Using tr = cn.BeginTransaction()
                For Each lote In lotes
                    Try
                        RodarScript(cn, Traducao.Traduzir(lote))
                    Catch ex As Exception
                        Console.Error.WriteLine("erro no lote: " & lote.Trim())
                        Console.Error.WriteLine(ex.Message)
                        Return 1
                    End Try
                Next
                tr.Commit()
            End Using
        End Using
        AcertarIdentidades(cnPg)
        Return 0
    End Function

    Private Sub RodarScript(cn As NpgsqlConnection, lista As List(Of Instrucao))
        For Each ins In lista
            If ins.Condicao IsNot Nothing Then
                Dim existe = CBool(New NpgsqlCommand(ins.Condicao.Sql, cn).ExecuteScalar())
                If existe <> ins.Negada Then RodarScript(cn, ins.Corpo)
            ElseIf ins.Sql <> "" Then
                Using c As New NpgsqlCommand(ins.Sql, cn)
                    c.ExecuteNonQuery()
                End Using
            End If
        Next
    End Sub

    ' Identity sequences continue after the highest code present (rows loaded with their codes).
    Sub AcertarIdentidades(cnPg As String)
        Using cn As New NpgsqlConnection(cnPg)
            cn.Open()
            ' Programa (SqlServer): SQL Server moves an identity forward when rows are inserted
            ' with explicit higher values, but PostgreSQL sequences do not. For each identity
            ' column, this sets the next value to max + 1 (for example, a highest code of 41 gives
            ' 42 next, and an empty table gives 1).
            Dim sql = "do $$ declare r record; begin " &
                "for r in select table_schema, table_name, column_name from information_schema.columns where is_identity = 'YES' loop " &
                "execute format('select setval(pg_get_serial_sequence(%L, %L), coalesce((select max(%I) from %I.%I), 0) + 1, false)', " &
                "r.table_schema || '.' || r.table_name, r.column_name, r.column_name, r.table_schema, r.table_name); " &
                "end loop; end $$"
            Using c As New NpgsqlCommand(sql, cn)
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
