' The reconciliation of a received XML with purchase orders (frmCompraXML_Conciliar) through its joined handlers, against the SQL Server stand-in.
Imports LordaNor

''' <summary>
''' Each test builds its own supplier, store, product, order and pending XML with nova_nota, then
''' drives frmCompraXML_Conciliar and checks the database afterwards.
''' </summary>
Public Class ConciliarXMLTests

    ''' <summary>
    ''' VariaveisPublicas gets client register 2026570, while sql in this class queries with client
    ''' 1.
    ''' </summary>
    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        VariaveisPublicas.wc_tipoacesso = "D"
        VariaveisPublicas.wn_wregcliente = 2026570
        VariaveisPublicas.wc_cnDireta = BancoTeste.conexao_direta()
    End Sub

    Private Function responder_dialogos() As System.Windows.Forms.Timer
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each frm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                    If TypeOf frm Is frmConfirma Then CType(frm, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf frm Is frmMensagem Then CType(frm, frmMensagem).cmdOk.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    Private Function sql(wc_sql As String) As DataTable
        Return WebServiceLocal.carrega_cadastro_query(1, wc_sql)
    End Function

    Private Function ultimo_codigo(wc_tabela As String) As Integer
        Return sql("select max(codigo) as codigo from " & wc_tabela).Rows(0)("codigo")
    End Function

    ' The header button of a group panel, as the user clicks it.
    Private Sub clicar_cabecalho(ctl As System.Windows.Forms.Control, wc_texto As String)
        ' Walks the child controls depth first and clicks a Button whose text matches exactly.
        For Each c As System.Windows.Forms.Control In ctl.Controls
            If TypeOf c Is System.Windows.Forms.Button AndAlso c.Text = wc_texto Then
                CType(c, System.Windows.Forms.Button).PerformClick()
                Exit Sub
            End If
            clicar_cabecalho(c, wc_texto)
        Next
    End Sub

    ' One pending XML of wn_qtdnota pairs at wn_custonota and one open order item of 10 pairs at 50.00 for the same supplier and store.
    Private Function nova_nota(wc_raiz As String, wn_qtdnota As Integer, wn_custonota As Decimal) As Integer
        ' A new supplier CNPJ and access key on every run, so earlier runs do not count.
        Dim wc_cnpj As String = wc_raiz & Format(Now, "HHmmssfff")
        Dim wc_hoje As String = "'" & Format(Today, "yyyy-MM-dd") & "'"
        sql("insert into fornecedor (fantasia) values ('FORN " & wc_cnpj & "')")
        Dim wn_fornecedor As Integer = ultimo_codigo("fornecedor")
        sql("insert into fornecedor_endereco (cod_fornecedor, cnpj) values (" & wn_fornecedor & ", '" & wc_cnpj & "')")
        ' The store's CNPJ is "D" plus the supplier's CNPJ, which is the same value written to the
        ' invoice's cnpjdestino.
        sql("insert into loja (fantasia, cnpj, ativo) values ('LJ" & Right(wc_cnpj, 8) & "', 'D" & wc_cnpj & "', 1)")
        Dim wn_loja As Integer = ultimo_codigo("loja")
        sql("insert into modelo (descricao, ncm, cod_marca, cod_categoria) values ('MOD " & wc_cnpj & "', '64039990', 1, 1)")
        Dim wn_modelo As Integer = ultimo_codigo("modelo")
        sql("insert into modelo_cor (cod_modelo, cor_aux) values (" & wn_modelo & ", 'PRETO')")
        sql("insert into tamanho (descricao, ordem) values ('38', '1')")
        ' The EAN is "789" plus the CNPJ, identical to the cean of the invoice product. This is
        ' what lets the product and the order item be matched.
        sql("insert into produto (cod_modelocor, cod_tamanho, codEAN) values (" & ultimo_codigo("modelo_cor") & ", " & ultimo_codigo("tamanho") & ", '789" & wc_cnpj & "')")
        Dim wn_produto As Integer = ultimo_codigo("produto")
        sql("insert into pedcompra (codigopedido, cod_fornecedor, cod_status, dtemissao, dtentrega, qtde, saldo, cod_formapagto) values ('P" & Right(wc_cnpj, 8) & "', " & wn_fornecedor & ", 1, " & wc_hoje & ", " & wc_hoje & ", 10, 10, 0)")
        ' The order item is 10 pairs at a cost of 50, with none received and a balance of 10. A
        ' matching invoice line is therefore 10 at 50.
        sql("insert into pedcompra_item (cod_pedcompra, cod_loja, cod_produto, cod_modelo, precocusto, precocustobruto, precovenda, qtde, recebido, saldo, conciliadoxml) values (" &
            ultimo_codigo("pedcompra") & ", " & wn_loja & ", " & wn_produto & ", " & wn_modelo & ", 50, 50, 120, 10, 0, 10, 0)")
        ' The invoice starts at cod_status 1, and its total of 500 equals 10 times 50.
        sql("insert into repositorio_nfe (chaveacessonfe, cnpj, cnpjdestino, cod_status, emissaonf, numeronf, serienf, valornf) values ('CH" & wc_cnpj & "', '" & wc_cnpj & "', 'D" & wc_cnpj & "', 1, " & wc_hoje & ", 4321, '1', 500)")
        Dim wn_nota As Integer = ultimo_codigo("repositorio_nfe")
        ' Str writes the unit cost with a period as the decimal separator, whatever the pt-BR
        ' culture.
        sql("insert into repositorio_nfe_prod (cod_cabec, xprod, cprod, cean, ncm, qcom, vuncom) values (" & wn_nota & ", 'SAPATO', 'S1', '789" & wc_cnpj & "', '64039990', " & wn_qtdnota & ", " & Str(wn_custonota) & ")")

        ' As frmCompraXML hands the invoice over.
        VariaveisPublicas.stRepositorioXML.codigo = wn_nota
        VariaveisPublicas.stRepositorioXML.emissao = Today
        VariaveisPublicas.stRepositorioXML.codigolojadestino = wn_loja
        VariaveisPublicas.stRepositorioXML.fantasialojadestino = "LJ" & Right(wc_cnpj, 8)
        VariaveisPublicas.stRepositorioXML.codigofornecedor = wn_fornecedor
        VariaveisPublicas.stRepositorioXML.codigofornecedorendereco = wn_fornecedor
        VariaveisPublicas.stRepositorioXML.fantasiafornecedor = "FORN " & wc_cnpj
        VariaveisPublicas.stRepositorioXML.cnpjfornecedor = wc_cnpj
        VariaveisPublicas.stRepositorioXML.numeronf = "4321"
        VariaveisPublicas.stRepositorioXML.chaveacesso = "CH" & wc_cnpj
        VariaveisPublicas.stUsuario.codigo = 1
        Return wn_nota
    End Function

    <Fact>
    Public Sub XML_conciliado_com_o_pedido_e_salvo()
        ' Ten pairs at 50 match the order item exactly, so both rows should read "OK" after
        ' Conciliar.
        Dim wn_nota As Integer = nova_nota("11111", 10, 50)
        Using frm As New frmCompraXML_Conciliar
            frm.Show()
            Assert.Equal(1, frm.ds.Tables("repositorio_nfe_prod").Rows.Count)
            Assert.Equal(1, frm.ds.Tables("pedcompra_item").Rows.Count)

            clicar_cabecalho(frm.GroupControl2, "Conciliar")
            Assert.Equal("OK", frm.ds.Tables("repositorio_nfe_prod").Rows(0)("controle"))
            Assert.Equal("OK", frm.ds.Tables("pedcompra_item").Rows(0)("controle"))

            ' Disposing the timer at the end of Using stops it, so dialogs are answered only while
            ' cmSalvar runs.
            Using tm = responder_dialogos()
                frm.cmSalvar.PerformClick()
            End Using
        End Using
        ' After the save, the invoice moves to status 2 and the order item is fully received: 10
        ' received, a balance of 0 and conciliadoxml set.
        Assert.Equal(2, CInt(sql("select cod_status from repositorio_nfe where codigo=" & wn_nota).Rows(0)(0)))
        Dim tbItem As DataTable = sql("select recebido, saldo, conciliadoxml from pedcompra_item where codigo=" & ultimo_codigo("pedcompra_item"))
        Assert.Equal(10, CInt(tbItem.Rows(0)("recebido")))
        Assert.Equal(0, CInt(tbItem.Rows(0)("saldo")))
        Assert.True(CBool(tbItem.Rows(0)("conciliadoxml")))
        Assert.Equal(10, CInt(sql("select qtde from estoque where cod_produto=" & ultimo_codigo("produto")).Rows(0)(0)))
        ' Exactly one receipt header must carry the invoice's access key.
        Assert.Equal(1, sql("select codigo from pedcompra_recebecabec where chaveacessonfe='" & VariaveisPublicas.stRepositorioXML.chaveacesso & "'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Quantidade_divergente_fica_em_erro_e_nao_salva()
        ' Twelve pairs against an order of 10, so the quantities differ.
        Dim wn_nota As Integer = nova_nota("22222", 12, 50)
        Using frm As New frmCompraXML_Conciliar
            frm.Show()
            ' A double click on the order item links it, as the Conciliar button does.
            GetType(System.Windows.Forms.Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.GridControl4, {EventArgs.Empty})
            Assert.Equal("ERRO", frm.ds.Tables("repositorio_nfe_prod").Rows(0)("controle"))
            Using tm = responder_dialogos()
                frm.cmSalvar.PerformClick()
            End Using
        End Using
        ' The invoice stays at status 1, so the save with the "ERRO" line did not complete.
        Assert.Equal(1, CInt(sql("select cod_status from repositorio_nfe where codigo=" & wn_nota).Rows(0)(0)))
    End Sub

End Class
