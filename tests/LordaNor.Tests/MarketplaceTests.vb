' The marketplace hub reached through the program's own code (rotinas_plugg), against the stand-in
' of stubs/ServicosRest (bash stubs/ServicosRest/start.sh).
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

End Class
