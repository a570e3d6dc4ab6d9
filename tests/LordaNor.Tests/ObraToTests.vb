' Tests of part 001: the registration-number check, the password encryption and the connection test of its connection window.
Public Class ObraToTests

    <Fact>
    Public Sub Registro_valido_passa_no_modulo_11()
        Assert.True(Global.ObraTo.Rotinas.Valida_Modulo_11_Geral("1234390", 4, 3))
    End Sub

    <Fact>
    Public Sub Registro_com_digito_errado_ou_tamanho_errado_falha()
        Assert.False(Global.ObraTo.Rotinas.Valida_Modulo_11_Geral("1234391", 4, 3))
        Assert.False(Global.ObraTo.Rotinas.Valida_Modulo_11_Geral("123439", 4, 3))
    End Sub

    <Fact>
    Public Sub Senha_criptografada_volta_ao_original()
        Dim wc_cripto As String = Global.ObraTo.Senhas.criptografa("senha@123")
        Assert.NotEqual("senha@123", wc_cripto)
        Assert.Equal("senha@123", Global.ObraTo.Senhas.descriptografa(wc_cripto))
    End Sub

    ' A database password with accents comes back whole from parametros.xml.
    <Fact>
    Public Sub Senha_acentuada_volta_ao_original()
        Assert.Equal("ação@123", Global.ObraTo.Senhas.descriptografa(Global.ObraTo.Senhas.criptografa("ação@123")))
    End Sub

    ' The connection window's test of a direct connection, against the SQL Server stand-in started by tests/run.sh.
    <Fact>
    Public Sub Conexao_direta_com_o_servidor_local_passa_no_teste()
        Dim frm As New Global.ObraTo.frmInicial
        Dim rw As DataRow = frm.DsLocal.parametros.NewRow()
        rw("nome_banco") = "2026570"
        rw("tipo_conexao") = 0
        rw("endereco_banco") = "127.0.0.1"
        rw("porta_banco") = If(Environment.GetEnvironmentVariable("LN_SQL_PORTA"), "1433")
        rw("usuario_banco") = "sa"
        rw("senha_banco") = "x"
        frm.DsLocal.parametros.Rows.Add(rw)
        Assert.True(frm.testar_conexao_direta())
        frm.Dispose()
    End Sub

End Class
