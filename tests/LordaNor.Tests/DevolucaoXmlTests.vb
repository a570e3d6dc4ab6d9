' Troca e Devolução › Devolução with Emitir: the return note of a hub order is built and issued.
Imports System.Windows.Forms
Imports LordaNor

Public Class DevolucaoXmlTests
    Inherits TesteRibbon
    ''' <summary>
    ''' Message bodies read from each frmMensagem dialog that the timer closes. The asserts print
    ''' them, joined by " | ", when a note was not issued. xUnit builds a new instance for each
    ''' test, so each test starts with an empty list.
    ''' </summary>
    Private ReadOnly wc_mensagens As New List(Of String)

    Public Sub New()
        ' Points the homologation web service at the local host. The port comes from
        ' LN_SERVICOS_PORTA, or is 8090 when that variable is unset (If returns its first argument
        ' unless it is Nothing). It is set here so it already holds when either test issues a
        ' note.
        Environment.SetEnvironmentVariable("LN_WEBHOMOLOGACAO_URL", "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("LN_SERVICOS_PORTA"), "8090") & "/invoicy/homologacao")
    End Sub

    ' An order saved by the hub intake, whose city code no validation confirmed, invoiced and delivered
    ' (its sale note linked, status 19): the return note is issued (code 100), with no city code (0).
    <Fact>
    Public Sub Devolucao_de_pedido_sem_cidade_confirmada_emite_a_nota()
        ' The issuing store uses series 1 with last note 700, the same number as the sale note
        ' inserted further down.
        consulta("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj, homologacao, chaveacesso, codigoempresa, tipologradouro, logradouro, numero, complemento, bairro, cidade, cidadeibge, estado, cep, fone, ativo) " &
            "values ('LOJA DEVXML', 'LOJA DEVXML LTDA', 1, 700, 3, '111222333444', '11.222.333/0001-81', 1, 'CHAVE-LOJA', 77, 'RUA', 'DAS FLORES', '10', '', 'CENTRO', 'SAO PAULO', 3550308, 'SP', '01001-000', '1133334444', 1)")
        ' Takes the highest store code as the one just inserted. The parameters update and the
        ' Devolução screen both use it.
        Dim wn_loja As Integer = consulta("select max(codigo) from loja").Rows(0)(0)
        ' CFOP 91202 is flagged as a return (devolucao=1) and an entry (entrada=1). The update
        ' below makes it both cfopdentroE and cfopforaE, so either choice gets this CFOP.
        consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, entrada, finnfe, n_icms_aliquota, n_icms_cst, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, optbasenormalipi, optbasenormalpis, optbasenormalcofins, opticmstabelanormal, reduzpiscofins, ibptnormal) " &
            "values (91202, 'DEVOLUCAO XML', 'DEVOLUCAO DE VENDA', 1, 1, '4', 0, '00', 0, '53', 0, '01', 0, '01', 1, 1, 1, 1, 0, 0, 0)")
        ' The update has no where clause, so it changes every row of mp_parametros. The virtual
        ' store becomes the store just created.
        consulta("update mp_parametros set cod_lojavirtual=" & wn_loja & ", mp_avancado=0, skuantigo=0, cfopdentroE='91202', cfopforaE='91202', tipoitemnfe='F'")
        ' Channel 9171 is the one the order's cod_canal points at below.
        consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (9171, 'CANAL DEVXML', 'canaldevxml', '')")
        consulta("insert into unidade (codigo, descricao) values (9170, 'UN')")
        consulta("insert into modelo (descricao, ncm, cod_unidade) values ('MODELO DEVXML', '61091000', 9170)")
        consulta("insert into modelo_cor (cod_modelo, cor_aux, precocusto) values ((select max(codigo) from modelo), 'AZUL', 10)")
        consulta("insert into tamanho (descricao, ordem) values ('M', 1)")
        ' Unit, model, colour, size and product are chained by taking each parent's highest code.
        ' The product's barcode DEVXML1 is the sku the order item carries.
        consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values ((select max(codigo) from modelo_cor), (select max(codigo) from tamanho), 'DEVXML1')")
        ' With where 1=0 the query returns no rows but all of mp_pedido's columns. The one row
        ' added next therefore has every column, and those not set below stay DBNull.
        Dim pai As DataTable = consulta("select * from mp_pedido where 1=0")
        pai.Rows.Add(pai.NewRow())
        ' Each entry is "column:value" split at the colon. An entry that ends in the colon, such
        ' as "fcomplemento:", stores an empty string.
        For Each c In {"fcpf:123.456.789-09", "fnome:CLIENTE DEVXML", "fendereco:RUA A", "fnumero:10", "fcomplemento:", "fbairro:CENTRO", "fcidade:SANTOS", "festado:SP", "fcep:11010-000", "cnpj:", "ie:"}
            pai.Rows(0)(c.Split(":"c)(0)) = c.Split(":"c)(1)
        Next
        ' These columns take numbers, so the text after the colon goes through CInt. fibge is set
        ' nowhere here.
        For Each c In {"cod_status:19", "cod_canal:9171", "vlsubtotal:30", "vlfrete:0", "vldesconto:0", "vltotal:30"}
            pai.Rows(0)(c.Split(":"c)(0)) = CInt(c.Split(":"c)(1))
        Next
        ' Columns added by name only are String, and their order is sku, descricao, qtd, preco.
        ' The one item at 30 matches vlsubtotal and vltotal of 30.
        Dim filho As New DataTable
        For Each c In {"sku", "descricao", "qtd", "preco"}
            filho.Columns.Add(c)
        Next
        filho.Rows.Add("DEVXML1", "CAMISA", 1, 30)
        ' The intake returns a table whose first row holds the new order's codigo.
        Dim wn_pedido As Integer = WebServiceLocal.frmMP_GravarPedido(2026570, pai, filho, 1, False).Rows(0)("codigo")
        ' Inserts a sale note header for the store: number 700, series 1, today's date as
        ' yyyy-MM-dd, total 30, status 3. The next update links it to the order through
        ' cod_notavenda, again taking the highest code as the one just inserted.
        consulta("insert into nfe_cabec (cod_emissor, nota, serie, chaveacesso, dtemissao, tot_nota, cod_status) values (" & wn_loja & ", 700, 1, '35260111222333000181550010000007001000007000', '" & Format(Today, "yyyy-MM-dd") & "', 30, 3)")
        consulta("update mp_pedido set cod_notavenda=(select max(codigo) from nfe_cabec) where codigo=" & wn_pedido)

        ' A Windows Forms timer ticks on the UI thread only while a message loop runs. That lets
        ' it answer the dialogs that open while the cmdDevolucao click below is still running.
        Dim tm As New Timer With {.Interval = 100}
        ' Set on the first tick that finds the Devolução form ready, so later ticks every 100 ms
        ' do not fill and save it again.
        Dim wl_feito As Boolean = False
        AddHandler tm.Tick, Sub()
                                ' ToList copies the open forms first, because the clicks below
                                ' close forms and would change Application.OpenForms during the
                                ' loop.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf f Is frmMensagem Then
                                        ' The body is read from VariaveisPublicas before OK closes
                                        ' the dialog.
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    ' Acts only once the form is visible and no frmAguardando is
                                    ' open, so the fields are not set while a waiting form is
                                    ' still shown.
                                    If TypeOf f Is frmMP_Devolucao AndAlso f.Visible AndAlso Not wl_feito AndAlso Not Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                        wl_feito = True
                                        ' BeginInvoke queues the filling on the form's thread, so
                                        ' it runs after this tick handler returns and outside the
                                        ' loop over the open forms. The dialogs the save raises
                                        ' are then answered by later ticks.
                                        f.BeginInvoke(New Action(Sub()
                                                                     Dim d = CType(f, frmMP_Devolucao)
                                                                     d.cmbLoja.EditValue = wn_loja
                                                                     d.optNota.EditValue = 1
                                                                     d.optValor.EditValue = "N"
                                                                     d.optFrete.EditValue = "N"
                                                                     ' The private handlers are found by name through
                                                                     ' reflection and called with Nothing as sender and
                                                                     ' arguments, navAlterar before navSalvar. A misspelt
                                                                     ' name makes GetMethod return Nothing, and the call
                                                                     ' then fails with a NullReferenceException.
                                                                     For Each wc In {"navAlterar_LinkClicked", "navSalvar_LinkClicked"}
                                                                         d.GetType().GetMethod(wc, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {Nothing, Nothing})
                                                                     Next
                                                                     ' The form is disposed here only if the save left it
                                                                     ' open.
                                                                     If Not d.IsDisposed Then d.Dispose()
                                                                 End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        ' This is My.Forms' default instance of the orders screen. Disposing it at the end makes
        ' the next access build a fresh one.
        Dim pedidos As frmMP_Pedidos = LordaNor.My.MyProject.Forms.frmMP_Pedidos
        pedidos.Show()
        pedidos.spPedido.Value = wn_pedido
        pedidos.cmdNumeroPedido.PerformClick()
        ' Searches by order number, focuses the first row of the result, then opens Devolução. The
        ' timer drives everything that follows.
        pedidos.GridView1.FocusedRowHandle = 0
        pedidos.cmdDevolucao.PerformClick()
        pedidos.Dispose()
        tm.Dispose()

        ' stNFE.codnota holds the code of the note the return produced. Its SEFAZ code and
        ' recipient city code are read back.
        Dim nota As DataTable = consulta("select codigosefaz, d_cidadeibge from nfe_cabec where codigo=" & VariaveisPublicas.stNFE.codnota)
        ' codigosefaz is compared as text with "100". A missing row fails the same assert, and the
        ' collected messages appear as the reason.
        Assert.True(nota.Rows.Count = 1 AndAlso nota.Rows(0)(0).ToString() = "100", String.Join(" | ", wc_mensagens))
        Assert.Equal(0, CInt(nota.Rows(0)("d_cidadeibge")))
    End Sub

    ' A partial return (one item of two, Devolução's grid): the items the hub intake saved had no qtddevolver (NULL),
    ' which the screen's checks compare with 0 for every unmarked item (DBNull '<>' Integer); the return note of the
    ' marked item is issued (code 100) and the order is partly returned (17). With a discount (10.00 on 30.00 + 40.00)
    ' the returned item of 30.00 carries only its share of it (4.29), so the note totals 25.71.
    <Theory>
    <InlineData(0, 30.0, 0)>
    <InlineData(10, 25.71, 1)>
    Public Sub Devolucao_parcial_de_um_item_emite_a_nota(wn_desconto As Integer, wn_totalnota As Double, n As Integer)
        ' The note number is 750 for n = 0 and 760 for n = 1, so each case has its own store note
        ' number and its own access key below.
        Dim wn_nota As Integer = 750 + 10 * n
        consulta("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj, homologacao, chaveacesso, codigoempresa, tipologradouro, logradouro, numero, complemento, bairro, cidade, cidadeibge, estado, cep, fone, ativo) " &
            "values ('LOJA DEVPAR" & n & "', 'LOJA DEVPARC LTDA', 1, " & wn_nota & ", 3, '111222333444', '11.222.333/0001-81', 1, 'CHAVE-LOJA', 77, 'RUA', 'DAS FLORES', '10', '', 'CENTRO', 'SAO PAULO', 3550308, 'SP', '01001-000', '1133334444', 1)")
        Dim wn_loja As Integer = consulta("select max(codigo) from loja").Rows(0)(0)
        ' Codes offset by n keep the two cases' inserts apart from each other and from the 9171
        ' and 91202 of the other test: CFOP 91203 or 91204, channel and unit 9172 or 9173.
        consulta("insert into nfe_cfop (codigo, descricao, natureza, devolucao, entrada, finnfe, n_icms_aliquota, n_icms_cst, n_ipi_aliquota, n_ipi_cst, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, optbasenormalipi, optbasenormalpis, optbasenormalcofins, opticmstabelanormal, reduzpiscofins, ibptnormal) " &
            "values (" & 91203 + n & ", 'DEVOLUCAO PARCIAL', 'DEVOLUCAO DE VENDA', 1, 1, '4', 0, '00', 0, '53', 0, '01', 0, '01', 1, 1, 1, 1, 0, 0, 0)")
        consulta("update mp_parametros set cod_lojavirtual=" & wn_loja & ", mp_avancado=0, skuantigo=0, cfopdentroE='" & 91203 + n & "', cfopforaE='" & 91203 + n & "', tipoitemnfe='F'")
        consulta("insert into mp_canal (codigo, descricao, descricaomp, nometabelasku) values (" & 9172 + n & ", 'CANAL DEVPARC', 'canaldevparc', '')")
        consulta("insert into unidade (codigo, descricao) values (" & 9172 + n & ", 'UN')")
        consulta("insert into modelo (descricao, ncm, cod_unidade) values ('MODELO DEVPARC', '61091000', " & 9172 + n & ")")
        consulta("insert into modelo_cor (cod_modelo, cor_aux, precocusto) values ((select max(codigo) from modelo), 'AZUL', 10)")
        ' Size G in the first case and P in the second.
        consulta("insert into tamanho (descricao, ordem) values ('" & {"G", "P"}(n) & "', 1)")
        ' Builds two products, DEVPAR1 and DEVPAR2 when n = 0, DEVPAR3 and DEVPAR4 when n = 1. &
        ' binds looser than * and +, so "DEVPAR" & 2 * n + 1 appends the computed number.
        For Each wc In {"DEVPAR" & 2 * n + 1, "DEVPAR" & 2 * n + 2}
            consulta("insert into produto (cod_modelocor, cod_tamanho, codbarras) values ((select max(codigo) from modelo_cor), (select max(codigo) from tamanho), '" & wc & "')")
        Next
        Dim pai As DataTable = consulta("select * from mp_pedido where 1=0")
        pai.Rows.Add(pai.NewRow())
        For Each c In {"fcpf:123.456.789-09", "fnome:CLIENTE DEVPARC", "fendereco:RUA A", "fnumero:10", "fcomplemento:", "fbairro:CENTRO", "fcidade:SANTOS", "festado:SP", "fcep:11010-000", "cnpj:", "ie:"}
            pai.Rows(0)(c.Split(":"c)(0)) = c.Split(":"c)(1)
        Next
        ' Arithmetic binds tighter than &, so vltotal is 70 - 10 = 60 with the discount and 70
        ' without it.
        For Each c In {"cod_status:19", "cod_canal:" & 9172 + n, "vlsubtotal:70", "vlfrete:0", "vldesconto:" & wn_desconto, "vltotal:" & 70 - wn_desconto}
            pai.Rows(0)(c.Split(":"c)(0)) = CInt(c.Split(":"c)(1))
        Next
        Dim filho As New DataTable
        For Each c In {"sku", "descricao", "qtd", "preco"}
            filho.Columns.Add(c)
        Next
        filho.Rows.Add("DEVPAR" & 2 * n + 1, "CAMISA", 1, 30)
        filho.Rows.Add("DEVPAR" & 2 * n + 2, "CALCA", 1, 40)
        Dim wn_pedido As Integer = WebServiceLocal.frmMP_GravarPedido(2026570, pai, filho, 1, False).Rows(0)("codigo")
        ' The access key is a fixed prefix, the note number padded to nine digits, "1", the number
        ' padded to eight digits and "0". That makes 25 + 9 + 1 + 8 + 1 = 44 characters, different
        ' for 750 and 760. The header total is the order's total, 70 or 60.
        consulta("insert into nfe_cabec (cod_emissor, nota, serie, chaveacesso, dtemissao, tot_nota, cod_status) values (" & wn_loja & ", " & wn_nota & ", 1, '3526011122233300018155001" & Format(wn_nota, "000000000") & "1" & Format(wn_nota, "00000000") & "0', '" & Format(Today, "yyyy-MM-dd") & "', " & 70 - wn_desconto & ", 3)")
        consulta("update mp_pedido set cod_notavenda=(select max(codigo) from nfe_cabec) where codigo=" & wn_pedido)

        Dim tm As New Timer With {.Interval = 100}
        Dim wl_feito As Boolean = False
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                    If TypeOf f Is frmMensagem Then
                                        wc_mensagens.Add(VariaveisPublicas.wc_mensagem_corpo)
                                        CType(f, frmMensagem).cmdOk.PerformClick()
                                    End If
                                    If TypeOf f Is frmMP_Devolucao AndAlso f.Visible AndAlso Not wl_feito AndAlso Not Application.OpenForms.OfType(Of frmAguardando).Any() Then
                                        wl_feito = True
                                        f.BeginInvoke(New Action(Sub()
                                                                     Dim d = CType(f, frmMP_Devolucao)
                                                                     d.cmbLoja.EditValue = wn_loja
                                                                     d.optNota.EditValue = 1
                                                                     ' optValor is "S" here, where the single-item test
                                                                     ' uses "N".
                                                                     d.optValor.EditValue = "S"
                                                                     d.optFrete.EditValue = "N"
                                                                     ' The camisa, the case's first sku, is looked up in
                                                                     ' the screen's item table and marked with quantity
                                                                     ' 1. The calça row is left untouched.
                                                                     Dim item As DataRow = d.dsNota.Tables("mp_pedidoitem").Select("sku='DEVPAR" & 2 * n + 1 & "'")(0)
                                                                     item("ok") = True
                                                                     item("qtddevolver") = 1
                                                                     ' Only navSalvar is called. Reflection wraps
                                                                     ' anything the handler throws in a
                                                                     ' TargetInvocationException. Its inner message goes
                                                                     ' to the list so the assert reports it, instead of
                                                                     ' the exception escaping the queued action.
                                                                     Try
                                                                         d.GetType().GetMethod("navSalvar_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, {Nothing, Nothing})
                                                                     Catch ex As Exception
                                                                         wc_mensagens.Add(ex.InnerException.Message)
                                                                     End Try
                                                                     If Not d.IsDisposed Then d.Dispose()
                                                                 End Sub))
                                    End If
                                Next
                            End Sub
        tm.Start()
        Dim pedidos As frmMP_Pedidos = LordaNor.My.MyProject.Forms.frmMP_Pedidos
        pedidos.Show()
        pedidos.spPedido.Value = wn_pedido
        pedidos.cmdNumeroPedido.PerformClick()
        pedidos.GridView1.FocusedRowHandle = 0
        pedidos.cmdDevolucao.PerformClick()
        pedidos.Dispose()
        tm.Dispose()

        Dim nota As DataTable = consulta("select codigosefaz, tot_nota from nfe_cabec where codigo=" & VariaveisPublicas.stNFE.codnota)
        Assert.True(nota.Rows.Count = 1 AndAlso nota.Rows(0)(0).ToString() = "100", String.Join(" | ", wc_mensagens))
        ' The third argument rounds both sides to two decimals. For n = 1 the discount share is 10
        ' × 30 / 70 = 4.2857, so the total is 30 − 4.29 = 25.71.
        Assert.Equal(wn_totalnota, CDbl(nota.Rows(0)("tot_nota")), 2)
        Assert.Equal(17, CInt(consulta("select cod_status from mp_pedido where codigo=" & wn_pedido).Rows(0)(0)))
    End Sub
End Class
