' Tests of part 001: the registration-number check and the password encryption used by its connection window.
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

End Class
