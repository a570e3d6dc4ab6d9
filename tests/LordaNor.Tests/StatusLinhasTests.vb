' The status tables no screen writes (status_geral, mp_statuspedido) as their readers read them, and the lookup
' stand-in's match of a bit column's value: through the ribbon's screens and the marketplace automation against the
' SQL Server stand-in and the hub stand-in.
Imports LordaNor

Public Class StatusLinhasTests
    Inherits TesteRibbon

    Private ReadOnly wc_rest As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOSREST_PORTA"), "8091") & "/plugg"

    ' Cadastros › Vendedores with its filter cleared: the Status column (the bit ativo looked up in status_geral) reads
    ' ATIVO for an active seller and INATIVO for an inactive one.
    <Fact>
    Public Sub Vendedores_ativo_e_inativo_na_coluna_status()
        Dim wc_nome As String = "ST " & Format(Now, "HHmmssfff")
        consulta("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values ('" & wc_nome & "A', 1, 1, 5, 1)")
        consulta("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values ('" & wc_nome & "I', 1, 1, 5, 0)")
        Dim wc_status As New Dictionary(Of String, String)
        pela_ribbon("BarButtonItem327", Sub(f)
                                            Dim frm = CType(f, frmVendedores)
                                            frm.GridView1.ActiveFilterString = ""
                                            For i = 0 To frm.GridView1.RowCount - 1
                                                wc_status(frm.GridView1.GetRowCellValue(i, "descricao").ToString) = frm.GridView1.GetRowCellDisplayText(i, frm.colativo)
                                            Next
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal("ATIVO", wc_status(wc_nome & "A"))
        Assert.Equal("INATIVO", wc_status(wc_nome & "I"))
    End Sub

    ' Marketplace › Posição de Pedidos por Status lists the orders under their status's name (an inner join on mp_statuspedido).
    <Fact>
    Public Sub Posicao_por_status_lista_os_pedidos_novos()
        consulta("insert into mp_pedido (idplugg, cod_status, vlsubtotal, vltotal, dtcompra) values ('ST" & Format(Now, "HHmmssfff") & "', 1, 30, 30, '" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_novos As Integer = consulta("select count(*) from mp_pedido where cod_status=1").Rows(0)(0)
        Dim wo_qtd As Object = Nothing
        pela_ribbon("BarButtonItem147", Sub(f)
                                            Dim frm = CType(f, frmMP_GraficoStatus)
                                            For i = 0 To frm.GridView1.RowCount - 1
                                                If frm.GridView1.GetRowCellValue(i, "descricaocanal").ToString = "NOVO PEDIDO" Then wo_qtd = frm.GridView1.GetRowCellValue(i, "qtd")
                                            Next
                                        End Sub)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        Assert.Equal(wn_novos, CInt(wo_qtd))
    End Sub

    ' An order at status 12 (its note authorized) run by the automation: its note goes to the hub with the hub's name of
    ' status 14 (statusplugg), and the order moves to 14.
    <Fact>
    Public Sub Nota_informada_ao_hub_com_o_status_de_14()
        With VariaveisPublicas.stMarketPlace
            .clienteid = "cliente" : .clientsecret = "segredo" : .apiuser = "usuario" : .apisecret = "senha"
        End With
        If consulta("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
        ' The hub's order with its shipment, as the hub answers it (the note goes to that shipment).
        Dim wc_id As String
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            wc.Headers.Add("Content-Type", "application/json")
            wc_id = CStr(Newtonsoft.Json.Linq.JObject.Parse(wc.UploadString(wc_rest & "/orders",
                "{""channel"":""canalteste"",""status"":""approved"",""total"":""30.00"",""shipments"":[{""label_info"":{},""cfops"":"""",""id"":""ENV1""}]}"))("Order")("id"))
        End Using
        consulta("insert into mp_pedido (idplugg, cod_canal, cod_status, vlsubtotal, vltotal, dtcompra) values ('" & wc_id & "', 71, 12, 30, 30, '" & Format(Today, "yyyy-MM-dd") & "')")
        Dim wn_pedido As Integer = consulta("select codigo from mp_pedido where idplugg='" & wc_id & "'").Rows(0)(0)
        consulta("insert into nfe_cabec (cod_pedidomp, chaveacesso, nota, serie, dtemissao, cod_cfop) values (" & wn_pedido & ", '35260111222333000181550010000001231000001234', 123, 1, '" & Format(Today, "yyyy-MM-dd") & "', 5102)")

        Dim wl_avancado As Boolean = VariaveisPublicas.stMarketPlace.marketplaceavancado
        VariaveisPublicas.stMarketPlace.marketplaceavancado = True
        Try
            automatizacao_status.automatizar_pedidos_markeplace(wn_pedido, False, "N")
        Finally
            VariaveisPublicas.stMarketPlace.marketplaceavancado = wl_avancado
        End Try

        Dim wc_status As String
        Using wc As New Net.WebClient
            wc.Headers.Add("Authorization", "Bearer " & VariaveisPublicas.stMarketPlace.token)
            wc_status = CStr(Newtonsoft.Json.Linq.JObject.Parse(wc.DownloadString(wc_rest & "/orders/" & wc_id))("result")(0)("Order")("status"))
        End Using
        Assert.Equal("invoiced", wc_status)
        Assert.Equal(14, CInt(consulta("select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub

End Class
