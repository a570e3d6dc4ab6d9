' The connection string of the SQL Server stand-in that tests/run.sh starts (LN_SQL_PORTA, 1434 there).
Module BancoTeste
    Function conexao_direta() As String
        Return "User ID=sa;PWD=x;Initial Catalog=DB2026570;Connect Timeout=5;Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("LN_SQL_PORTA"), "1434")
    End Function
End Module
