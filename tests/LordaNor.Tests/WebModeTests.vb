' Web mode: the program's SOAP client (criar_obj_web) against the ServiceNVRetaguarda stand-in
' (bash stubs/ServiceNVRetaguarda/start.sh), compared with direct mode on the SQL Server stand-in.
Imports LordaNor

Public Class WebModeTests

    ''' <summary>
    ''' Passed as the first argument of every call in this class, so the direct and the web path
    ''' receive the same value.
    ''' </summary>
    Private Const wn_registro As Integer = 2026570

    ''' <summary>
    ''' Sets the access type to "D", the direct connection string and the web address before each
    ''' test, so WebServiceLocal reads the database directly while criar_obj_web reaches the SOAP
    ''' endpoint. The port comes from LN_RETAGUARDA_PORTA, or 8092 when that variable is unset.
    ''' </summary>
    Public Sub New()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        VariaveisPublicas.wc_cnWeb = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_RETAGUARDA_PORTA"), "8092") & "/ServiceNVRetaguarda.asmx"
    End Sub

    <Fact>
    Public Sub Leitura_pela_web_traz_as_mesmas_linhas_que_a_direta()
        Dim tbDireta As DataTable = WebServiceLocal.carrega_cadastro_padrao(wn_registro, "parametros", "codigo")
        Dim tbWeb As DataTable = Rotinas.criar_obj_web(0).carrega_cadastro_padrao(wn_registro, "parametros", "codigo")

        ' A non-zero count is asserted first so that the row-by-row comparison below cannot pass
        ' on two empty tables.
        Assert.NotEqual(0, tbDireta.Rows.Count)
        Assert.Equal(tbDireta.Rows.Count, tbWeb.Rows.Count)
        ' Columns are taken from the direct table and looked up by name in the web table, so every
        ' direct column must exist in the web result with the same type. Values are compared by
        ' row position, so both paths must return rows in the same order.
        For Each coluna As DataColumn In tbDireta.Columns
            Assert.Equal(coluna.DataType, tbWeb.Columns(coluna.ColumnName).DataType)
            For i As Integer = 0 To tbDireta.Rows.Count - 1
                Assert.Equal(tbDireta.Rows(i)(coluna.ColumnName), tbWeb.Rows(i)(coluna.ColumnName))
            Next
        Next
    End Sub

    <Fact>
    Public Sub Gravacao_pela_web_aparece_na_leitura_direta()
        ' A random suffix lets the final Contains find the row written by this run rather than one
        ' left by an earlier run.
        Dim wc_descricao As String = "WEB " & New Random().Next(100000, 999999)
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' Builds the two tables the update call takes: one row naming table marca with operation
        ' insert, and one row giving its descricao field as a String with the test value.
        Rotinas.tabelas_IUD_criar(tbTabelas, tbCampos)
        Rotinas.tabelas_IUD_inserirtabela(tbTabelas, "insert", "marca", "", 0)
        Rotinas.tabelas_IUD_inserircampo(tbCampos, "marca", "descricao", "String", 0, Today, wc_descricao, 0, False)

        Dim tbRetorno As DataTable = Rotinas.criar_obj_web(0).atualizar_tabelas_padrao(wn_registro, tbTabelas, tbCampos, "", "", 0)

        Assert.True(tbRetorno.Rows(0)("vf"), tbRetorno.Rows(0)("mensagem").ToString())
        Dim tbMarca As DataTable = WebServiceLocal.carrega_cadastro_padrao(wn_registro, "marca", "descricao")
        Assert.Contains(tbMarca.Rows.Cast(Of DataRow)(), Function(r) r("descricao").ToString() = wc_descricao)
    End Sub

    <Fact>
    Public Sub Cliente_web_vai_ao_endereco_de_wc_cnWeb()
        ' Nothing listens on port 1, so the WebException shows that the client created after this
        ' assignment uses the current wc_cnWeb.
        VariaveisPublicas.wc_cnWeb = "http://127.0.0.1:1/ServiceNVRetaguarda.asmx"

        Assert.Throws(Of System.Net.WebException)(Function() Rotinas.criar_obj_web(0).carrega_cadastro_padrao(wn_registro, "parametros", "codigo"))
    End Sub

End Class
