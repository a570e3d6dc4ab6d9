' Tests of the marketplace order intake (WebServiceLocal.frmMP_GravarPedido, and Sincronizar from the hub stand-in) against the SQL Server stand-in started by tests/run.sh.
Imports LordaNor

Public Class PedidoMarketplaceTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Pedido_recebido_e_gravado_com_seus_itens()
        ' The header table has typed columns first, in the order that Rows.Add below fills them,
        ' then untyped columns that stay empty.
        Dim tbPai As New DataTable("pai")
        For Each wc As String In {"idplugg", "original_id", "conta_canal", "fnome", "tipofatura"}
            tbPai.Columns.Add(wc, GetType(String))
        Next
        tbPai.Columns.Add("dtcompra", GetType(DateTime))
        tbPai.Columns.Add("cod_canal", GetType(Integer))
        tbPai.Columns.Add("cod_status", GetType(Integer))
        tbPai.Columns.Add("vltotal", GetType(Single))
        ' These columns are added without a type and get no value, so they reach
        ' frmMP_GravarPedido holding DBNull.
        Dim wc_campos() As String = {"vlsubtotal", "vlfrete", "vldesconto", "vloutras", "fcpf", "fendereco", "fnumero", "fcomplemento", "fbairro", "fcidade", "festado", "fcep", "fddd", "ffone",
            "enome", "eendereco", "enumero", "ecomplemento", "ebairro", "ecidade", "eestado", "ecep", "eddd", "efone", "cod_contafull", "vlapurarcomissao", "vlapurarfrete", "vlapurartaxaitem", "descrtipoentrega", "cnpj", "ie"}
        For Each wc As String In wc_campos
            tbPai.Columns.Add(wc)
        Next
        ' The nine values fill the nine typed columns by position, from idplugg "PLG-1" to vltotal
        ' 59.9. Every column after them stays DBNull.
        tbPai.Rows.Add("PLG-1", "MKT-1", "CONTA", "CLIENTE TESTE", "N", Now, 1, 1, 59.9F)
        Dim tbFilho As New DataTable("filho")
        tbFilho.Columns.Add("sku", GetType(String))
        tbFilho.Columns.Add("descricao", GetType(String))
        tbFilho.Columns.Add("qtd", GetType(Integer))
        tbFilho.Columns.Add("preco", GetType(Single))
        ' One item of 2 units at 29.95 adds up to the 59.9 of the header.
        tbFilho.Rows.Add("999001", "CAMISA AZUL P", 2, 29.95F)

        Dim tbRetorno As DataTable = WebServiceLocal.frmMP_GravarPedido(1, tbPai, tbFilho, 1, False)
        ' The first returned row carries the success flag vf and a mensagem, which becomes the
        ' assertion text when vf is false.
        Assert.True(tbRetorno.Rows(0)("vf"), tbRetorno.Rows(0)("mensagem").ToString)
        Dim wn_pedido As Integer = tbRetorno.Rows(0)("codigo")

        ' The inner join yields one row per saved item. A count of 1 therefore shows the header
        ' was saved with its single item attached.
        Dim tb As DataTable = WebServiceLocal.carrega_cadastro_query(1, "select mp_pedido.idplugg,mp_pedido.cod_status,mp_pedidoitem.sku,mp_pedidoitem.qtd from mp_pedido inner join mp_pedidoitem on mp_pedidoitem.cod_pedido=mp_pedido.codigo where mp_pedido.codigo=" & wn_pedido)
        Assert.Equal(1, tb.Rows.Count)
        Assert.Equal("PLG-1", tb.Rows(0)("idplugg"))
        Assert.Equal("999001", tb.Rows(0)("sku"))
        Assert.Equal(2, CInt(tb.Rows(0)("qtd")))
    End Sub

    ' Pedidos Marketplace › Sincronizar takes an order whose buyer gave no phone, complement or e-mail: the hub answers
    ' those fields as null (its stand-in left them out, and the reader stopped on a message box nobody closed).
    <Fact>
    Public Sub Pedido_sem_telefone_sincronizado()
        ' Channel 71, whose descricaomp is canalteste, matches the channel sent in the JSON below.
        ' It is inserted only when absent, so repeated runs do not add it twice.
        consulta("update mp_parametros set cod_lojavirtual=1, campo_originalid=1, mp_avancado=0, skuantigo=0, consistenciapedidovenda=0")
        If consulta("select codigo from mp_canal where codigo=71").Rows.Count = 0 Then
            consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (71, 'CANAL TESTE', 'canalteste', '')")
        End If
        ' The credentials are set in the shared settings before autenticar_pluggto runs. If it
        ' returns False, the test stops here with its own message.
        VariaveisPublicas.stMarketPlace.clienteid = "cliente" : VariaveisPublicas.stMarketPlace.clientsecret = "segredo"
        VariaveisPublicas.stMarketPlace.apiuser = "usuario" : VariaveisPublicas.stMarketPlace.apisecret = "senha"
        Assert.True(rotinas_plugg.autenticar_pluggto(True, False), "no answer from the marketplace stand-in")
        ' A name built from the time marks this run's order, and the saved order is later found by
        ' that name.
        Dim wc_nome As String = "SEMFONE" & Format(Now, "HHmmssfff")
        Dim wc_pessoa As String = ""
        ' Payer and receiver get the same name and address keys but no phone, complement or e-mail
        ' keys, which is the case under test. Each fragment starts with a comma so it can follow
        ' delivery_type.
        For Each wc_lado As String In {"payer", "receiver"}
            wc_pessoa &= ",'" & wc_lado & "_name':'" & wc_nome & "','" & wc_lado & "_lastname':'SOUZA','" & wc_lado & "_address':'RUA B','" & wc_lado & "_address_number':'5'," &
                "'" & wc_lado & "_neighborhood':'CENTRO','" & wc_lado & "_city':'SANTOS','" & wc_lado & "_state':'SP','" & wc_lado & "_zipcode':'11010000'"
        Next
        ' Single quotes keep the JSON readable inside VB strings. Replace turns them all into
        ' double quotes once the string is complete.
        Dim wc_json As String = ("{'channel':'canalteste','channel_account':'CONTA','original_id':'MKT-" & wc_nome & "','status':'approved','total':'40.00','total_paid':'40.00','subtotal':'40.00','shipping':'0'," &
            "'payer_cpf':'12345678909','delivery_type':'Normal'" & wc_pessoa & ",'items':[{'sku':'SKU-SINC','name':'BERMUDA','quantity':'1','price':'40.00'}]}").Replace("'", """")
        hub("/orders", "POST", wc_json)
        Dim wl_caixas As New List(Of String)
        ' A 100 ms WinForms timer answers dialogs raised while Sincronizar runs. Confirmations get
        ' Sim, program messages are recorded and closed, and plain message boxes are closed and
        ' counted. The Using block disposes both the timer and the screen.
        Using tm As New Windows.Forms.Timer With {.Interval = 100}, frm As New frmMP_Pedidos
            AddHandler tm.Tick, Sub()
                                    ' The open forms are copied with ToList, because clicking or
                                    ' closing a form changes Application.OpenForms during the
                                    ' loop.
                                    For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList()
                                        If TypeOf f Is frmConfirma Then
                                            CType(f, frmConfirma).cmdSim.PerformClick()
                                        ElseIf TypeOf f Is frmMensagem Then
                                            wl_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                            CType(f, frmMensagem).cmdOk.PerformClick()
                                        ElseIf f.GetType().Name = "MessageBoxForm" Then
                                            wl_caixas.Add(f.GetType().FullName)
                                            f.Close()
                                        End If
                                    Next
                                End Sub
            tm.Start()
            frm.Show()
            frm.cmdSincronizar.PerformClick()
        End Using
        ' Neither a message box nor a program message may have appeared during the sync.
        Assert.Empty(wl_caixas)
        Assert.Equal("", String.Join(" | ", wl_mensagens))
        ' The saved fnome is expected to be the first name, a space and the last name, so the
        ' order is found as the time-based name followed by " SOUZA".
        Dim tb As DataTable = consulta("select ffone, fddd, fcomplemento, cod_status from mp_pedido where fnome='" & wc_nome & " SOUZA'")
        Assert.Equal(1, tb.Rows.Count)
        ' The phone that was never sent must be saved as an empty string, not as null.
        Assert.Equal("", tb.Rows(0)("ffone"))
    End Sub

End Class
