' Data access through WebServiceLocal against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

''' <summary>
''' The constructor points WebServiceLocal at the test database. xUnit builds a new instance for
''' each test, so it sets access type "D" and wc_cnDireta again before every test.
''' </summary>
Public Class BancoTests

    Private Const wn_reg As Integer = 2026570

    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    ''' <summary>
    ''' Counts the marca rows whose descricao matches exactly. The tests read 1 as a committed save
    ''' and 0 as a save that was undone.
    ''' </summary>
    Private Function qtd_marcas(ByVal wc_descricao As String) As Integer
        Return WebServiceLocal.carrega_cadastro_query(wn_reg, "select codigo from marca where descricao = '" & wc_descricao & "'").Rows.Count
    End Function

    <Fact>
    Public Sub Leitura_de_parametros()
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_padrao(wn_reg, "parametros", "codigo")
        ' parametros must hold exactly one row, with codigo 1.
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal(1, CInt(tb.Rows(0)("codigo")))
    End Sub

    <Fact>
    Public Sub Gravacao_confirmada()
        Dim tbTabelas As New DataTable, tbCampos As New DataTable
        Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        ' This queues an insert into marca with no key. The field added next gives it its
        ' descricao, and atualizar_tabelas_padrao runs the queue, returning one row with vf and
        ' mensagem.
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "insert", "marca", "", 0)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "marca", "descricao", "String", 0, Today, "MARCA CONFIRMADA", 0, False)
        Dim tb As DataTable = WebServiceLocal.atualizar_tabelas_padrao(wn_reg, tbTabelas, tbCampos, "", "", 0)
        Assert.True(CBool(tb.Rows(0)("vf")), CStr(tb.Rows(0)("mensagem")))
        Assert.Equal(1, qtd_marcas("MARCA CONFIRMADA"))
    End Sub

    ' The delete breaks the NVRI_USUARIO_TIPO_RE_NVRF key (the ADMIN user has type 1): the brand inserted
    ' before it is rolled back and the message comes from mensagem_erro.
    <Fact>
    Public Sub Erro_de_restricao_desfaz_a_gravacao_e_mostra_a_mensagem()
        Dim tbTabelas As New DataTable, tbCampos As New DataTable
        Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "insert", "marca", "", 0)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "marca", "descricao", "String", 0, Today, "MARCA DESFEITA", 0, False)
        ' The delete is queued after the insert and runs in the same call. Its failure must undo
        ' the insert, which the final count of 0 shows.
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "delete", "usuario_tipo", "codigo", 1)
        Dim tb As DataTable = WebServiceLocal.atualizar_tabelas_padrao(wn_reg, tbTabelas, tbCampos, "", "", 0)
        Assert.False(CBool(tb.Rows(0)("vf")))
        Assert.Equal("TIPO DE USUÁRIO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM USUÁRIO.", CStr(tb.Rows(0)("mensagem")))
        Assert.Equal(0, qtd_marcas("MARCA DESFEITA"))
    End Sub

End Class
