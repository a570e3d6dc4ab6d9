' The marketplace hub reached through the program's own code (rotinas_plugg), against the stand-in
' of stubs/ServicosRest (bash stubs/ServicosRest/start.sh); the products sent from the database, against the SQL Server stand-in.
Imports LordaNor
Imports Newtonsoft.Json.Linq

Public Class MarketplaceTests

    Private ReadOnly wc_sku As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 12)

    Public Sub New()
        Dim wc_porta As String = Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA")
        If wc_porta IsNot Nothing AndAlso Environment.GetEnvironmentVariable("LN_PLUGG_URL") Is Nothing Then
            Environment.SetEnvironmentVariable("LN_PLUGG_URL", "http://127.0.0.1:" & wc_porta & "/plugg")
        End If
        VariaveisPublicas.stMarketPlace.clienteid = "cliente"
        VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario"
        VariaveisPublicas.stMarketPlace.apisecret = "senha"
        ' Signed in here without dialogs, so a missing stand-in fails the test instead of waiting on one.
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
    End Sub

    <Fact>
    Public Sub Estoque_enviado_ao_marketplace_e_lido_de_volta()
        Dim wc_json As String = "{'sku':'" & wc_sku & "','name':'PRODUTO TESTE','quantity':0,'variations':[{'sku':'" & wc_sku & "-P','name':'PRODUTO TESTE P','quantity':0}]}"
        Assert.True(rotinas_plugg.enviar_produto_pluggto(wc_sku, wc_json))
        Assert.True(rotinas_plugg.atualizar_estoque_pluggto(wc_sku & "-P", "7", 0))
        Assert.Equal(200, VariaveisPublicas.stMarketPlace.StatusCode)

        Dim catalogo As JObject = JObject.Parse(rotinas_plugg.receber_catalogo_produtos_Plugg())
        Dim produto As JToken = catalogo("result").Select(Function(r) r("Product")).Single(Function(p) CStr(p("sku")) = wc_sku)
        Assert.Equal(7, CInt(produto("variations")(0)("quantity")))
    End Sub

    ' "Product not found" and "changes not found" answers count as done (200) once the status rules are asked for.
    <Fact>
    Public Sub Estoque_sem_produto_ou_sem_mudanca_conta_como_feito()
        rotinas_plugg.atualizar_estoque_pluggto(wc_sku & "-X", "3", 0)
        Assert.Equal(404, VariaveisPublicas.stMarketPlace.StatusCode)
        rotinas_plugg.atualizar_estoque_pluggto(wc_sku & "-X", "3", 1)
        Assert.Equal(200, VariaveisPublicas.stMarketPlace.StatusCode)

        Assert.True(rotinas_plugg.enviar_produto_pluggto(wc_sku, "{'sku':'" & wc_sku & "','name':'PRODUTO TESTE','quantity':4}"))
        rotinas_plugg.atualizar_estoque_pluggto(wc_sku, "4", 0)
        Assert.Equal(400, VariaveisPublicas.stMarketPlace.StatusCode)
        rotinas_plugg.atualizar_estoque_pluggto(wc_sku, "4", 1)
        Assert.Equal(200, VariaveisPublicas.stMarketPlace.StatusCode)
    End Sub

    ' A name, brand, model, description and warranty text with an apostrophe reach the hub as written, in the parent and in its variation.
    <Fact>
    Public Sub Produto_com_apostrofo_enviado_ao_marketplace()
        Dim wn As Integer() = produto_no_banco("BOLSA D''AGUA", "L''OREAL", "PALM''S", "Couro d''anta")
        sql("update mp_modelo set garantiadescr='Garantia d''fábrica' where codigo=" & wn(1))
        Using tm = responder_dialogos()
            rotinas_plugg.atualizar_produto_completo_plugg(wn(0), wn(1), False)
        End Using
        Dim produto As JToken = do_hub(wn(0).ToString)
        Assert.NotNull(produto)
        Assert.Equal("BOLSA D'AGUA", CStr(produto("name")))
        Assert.Equal("L'OREAL", CStr(produto("brand")))
        Assert.Equal("PALM'S", CStr(produto("model")))
        Assert.Equal("Couro d'anta", CStr(produto("description")))
        Assert.Equal("Garantia d'fábrica", CStr(produto("warranty_message")))
        Assert.StartsWith("BOLSA D'AGUA AZUL", CStr(produto("variations")(0)("name")))
    End Sub

    ' A description changed to one with an apostrophe is sent alone and replaces the hub's.
    <Fact>
    Public Sub Descricao_com_apostrofo_atualizada_no_marketplace()
        Dim wn As Integer() = produto_no_banco("BOLSA LISA", "MARCA", "LISA", "Couro liso")
        Using tm = responder_dialogos()
            rotinas_plugg.atualizar_produto_completo_plugg(wn(0), wn(1), False)
            Assert.Equal("Couro liso", CStr(do_hub(wn(0).ToString)("description")))
            sql("update mp_modelo set descricaomp='Couro d''anta' where codigo=" & wn(1))
            rotinas_plugg.atualizar_produto_descricaocompleta_plugg(wn(0), wn(1))
        End Using
        Assert.Equal("Couro d'anta", CStr(do_hub(wn(0).ToString)("description")))
    End Sub

    Private Function sql(wc As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(2026570, wc)
    End Function

    Private Function ultimo(wc_tabela As String) As Integer
        Return sql("select max(codigo) from " & wc_tabela).Rows(0)(0)
    End Function

    ' A model with one colour and one size, listed for the marketplace with the fields the product screen fills (texts given as SQL literals); returns the model and listing codes.
    Private Function produto_no_banco(wc_nome As String, wc_marca As String, wc_modelo As String, wc_descricao As String) As Integer()
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
        sql("insert into modelo (descricao, ncm) values ('MODELO HUB', '64039900')")
        Dim wn_modelo As Integer = ultimo("modelo")
        sql("insert into modelo_cor (cod_modelo, cor_aux, precocusto) values (" & wn_modelo & ", 'AZUL', 40)")
        Dim wn_cor As Integer = ultimo("modelo_cor")
        sql("insert into produto (cod_modelocor, cod_tamanho, codbarras) values (" & wn_cor & ", " & sql("select min(codigo) from tamanho").Rows(0)(0) & ", '789" & wn_modelo & "')")
        sql("insert into mp_modelo (cod_modelo, produtomp, modelo, marca, genero, categoria, comprimento, largura, altura, peso, garantia, garantiadescr, cest, categoria1, categoria2, categoria3, descricaomp, " &
            "cod_atrib01, cod_atrib02, cod_atrib03, cod_atrib04, cod_atrib05, cod_atrib06, cod_atrib07, cod_atrib08, modelo_ativo, bloqueioeditar, usarskuantigo) " &
            "values (" & wn_modelo & ", '" & wc_nome & "', '" & wc_modelo & "', '" & wc_marca & "', '', '', 30, 20, 10, 500, 3, '', '', '', '', '', '" & wc_descricao & "', 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0)")
        Dim wn_mp As Integer = ultimo("mp_modelo")
        sql("insert into mp_modelo_cor (cod_modelocor, cod_modelomp, cormp, padrao, novoestoque, preco, precoesp, skucorantigo) values (" & wn_cor & ", " & wn_mp & ", 'AZUL', 1, 0, 99.9, 89.9, '')")
        Return {wn_modelo, wn_mp}
    End Function

    ' The product of that SKU in the hub's catalogue, as the program reads it; Nothing when the hub has none.
    Private Function do_hub(wc_skupai As String) As JToken
        Dim catalogo As JObject = JObject.Parse(rotinas_plugg.receber_catalogo_produtos_Plugg())
        Return catalogo("result").Select(Function(r) r("Product")).FirstOrDefault(Function(p) CStr(p("sku")) = wc_skupai)
    End Function

    ' Answers Ok to the program's messages while a send runs, so a failed send does not wait on its dialog.
    Private Function responder_dialogos() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each f In System.Windows.Forms.Application.OpenForms.OfType(Of frmMensagem)().ToList()
                                    f.cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

End Class
