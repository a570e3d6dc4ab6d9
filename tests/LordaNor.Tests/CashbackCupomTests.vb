' Cashback and discount coupons: credits made for a customer's sales and sent by SMS, and the control screens.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Tests for cashback and discount coupons. The setup data is written directly with `gravar` or
''' through `WebServiceLocal` calls, and then the parameter, credit and control screens are driven
''' from the ribbon. `nav` calls a screen's private link handlers by name, so the tests can use
''' navigation links that have no public click. The first test chains parameters, then credit
''' generation for a sale from the day before, and checks the credit value, the SMS return code and
''' the stored `cb_cabec` row. The second test lists credits by status across three control screens
''' and sends one coupon again. The last test checks the rounding of `CBMAXVALOR` on
''' `gerar_mensagem_sms_cashback` directly.
''' </summary>
Public Class CashbackCupomTests
    Inherits TesteRibbon

    ''' <summary>
    ''' Runs a statement on its own connection, opened and closed here, when nothing needs to be
    ''' read back.
    ''' </summary>
    Private Sub gravar(wc_sql As String)
        Using cn As New SqlClient.SqlConnection(BancoTeste.conexao_direta())
            cn.Open()
            Using cm As New SqlClient.SqlCommand(wc_sql, cn)
                cm.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub nav(frm As Form, wc_item As String)
        ' Looks up the private instance method `<name>_LinkClicked` and calls it with Nothing for
        ' both the sender and the event args; a name with no such handler makes `GetMethod` return
        ' Nothing, and the call then throws.
        frm.GetType().GetMethod(wc_item & "_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
    End Sub

    <Fact>
    Public Sub Credito_cashback_gerado_para_venda_do_cliente_e_enviado_por_sms()
        ' The SMS account has no screen in the program; the sale, its payment and the customer come from the tills.
        ' The payment form is saved as its screen saves it (cashback left out).
        gravar("update cb_parametros set usuario='LORDANOR',senha='1234'")
        ' A time-stamped name keeps this customer and payment form apart from earlier runs; it is
        ' cut to 31 characters for the payment form's description.
        Dim wc_nome As String = "CLIENTE CB " & Format(Now, "HHmmssfff")
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        Assert.True(WebServiceLocal.frmVendaPagtoManutencao_GravaINovo(1, Left(wc_nome, 31), "", 1, tbLojas, "S", "", 0, False, "", False, 0, 0).Rows(0)("vf"))
        ' The new rows' codes are read back as the highest `codigo` in each table, in the order
        ' they are inserted.
        Dim wn_pagto As Integer = consulta("select max(codigo) from venda_pagto").Rows(0)(0)
        gravar("insert into clientes (nome,fonecelular) values ('" & wc_nome & "','11911112222')")
        Dim wn_cliente As Integer = consulta("select max(codigo) from clientes").Rows(0)(0)
        ' The sale of 200 is dated the day before, which is the period the credit screen filters
        ' below.
        gravar("insert into venda_cabec (cod_loja,dtvenda,hrvenda,vlliquido,vldesconto,codcliente,cod_tipo,bccomissao) values (1,'" & Format(Today.AddDays(-1), "yyyy-MM-dd") & "','10:15:00',200,0," & wn_cliente & ",0,0)")
        Dim wn_venda As Integer = consulta("select max(codigo) from venda_cabec").Rows(0)(0)
        ' The payment row ties the sale (`cod_origem`) to the new payment form for the full 200.
        gravar("insert into venda_financeiro (cod_origem,cod_tipo,cod_pagto,valor) values (" & wn_venda & ",1," & wn_pagto & ",200)")

        ' Parameters: SMS limits, 5% on the payment form and the first-contact message (made initial by the support user).
        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        pela_ribbon("BarButtonItem62", Sub(f)
                                           If TypeOf f Is frmCB_Parametros Then
                                               Dim frm = CType(f, frmCB_Parametros)
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsTabelas.Tables("venda_pagto").Rows.IndexOf(frm.dsTabelas.Tables("venda_pagto").Select("codigo=" & wn_pagto)(0)))
                                               nav(frm, "navAlteraForma")
                                               ' An initial message is created only if none exists
                                               ' yet, so reruns do not stack more of them.
                                               If frm.dsTabelas.Tables("cb_tipomensagem").Select("msginicial=1").Length = 0 Then
                                                   nav(frm, "navNovoTexto")
                                                   ' The focus moves to the last row, where the text
                                                   ' just added is assumed to be, before it is marked
                                                   ' as initial.
                                                   frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(frm.dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1)
                                                   nav(frm, "navTipoInicial")
                                               End If
                                               ' The minimum percentage and the two SMS limits are
                                               ' set last, just before confirming the parameters.
                                               frm.calpercentualmin.Value = 30
                                               frm.spLimite.Value = 100
                                               frm.spLimiteMaximo.Value = 200
                                               frm.cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmCB_PercentualCashBack Then
                                               ' 5% is set for the payment form that was focused
                                               ' when `navAlteraForma` opened this form.
                                               CType(f, frmCB_PercentualCashBack).calCashBack.Value = 5
                                               CType(f, frmCB_PercentualCashBack).cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmCB_MensagemManutencao Then
                                               Dim frm = CType(f, frmCB_MensagemManutencao)
                                               frm.txtDescricao.Text = "INICIAL"
                                               frm.txtTexto.Text = "CBNOME ganhou CBVALOR de cashback, codigo CBCODIGO ate CBVALIDADE"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))

        ' Gerar Crédito Cashback: filter yesterday's sales, tick the customer and send (the API route, as the support screen's SMS test sets it).
        VariaveisPublicas.stSMS.sms_api = True
        Dim lin As DataRow = Nothing
        pela_ribbon("BarButtonItem61", Sub(f)
                                           If TypeOf f Is frmCB_GerarCreditos Then
                                               Dim frm = CType(f, frmCB_GerarCreditos)
                                               frm.SimpleButton5.PerformClick()
                                               ' The customer's row is ticked in the screen's
                                               ' table, and `navEnviarSMS` then sends to the ticked
                                               ' rows; `(0)` fails the test if the sale was not
                                               ' listed.
                                               lin = CType(frm.GerarcreditoBindingSource.DataSource, DataTable).Select("codcliente=" & wn_cliente)(0)
                                               lin("ok") = True
                                               nav(frm, "navEnviarSMS")
                                           End If
                                       End Sub)
        ' 5% of the 200 sale gives a credit of 10.
        Assert.Equal(10D, CDec(lin("valorcashback")))
        Assert.Equal("000", lin("retorno").ToString)
        Assert.Equal("", String.Join(";", wl_mensagens))
        ' Exactly one credit must exist for the new customer, issued at 10.
        Dim tbCb As DataTable = consulta("select cod_status,vlemissao from cb_cabec where cod_cliente=" & wn_cliente)
        Assert.Equal(1, tbCb.Rows.Count)
        Assert.Equal(10D, CDec(tbCb.Rows(0)("vlemissao")))
    End Sub

    ' Controle de Cashback and Controle de Cupom de Desconto list the open credits of their kind (status filter); a coupon is sent again with a message made in its parameters screen.
    <Fact>
    Public Sub Controles_listam_cashback_e_cupom_em_aberto()
        ' The limits are written directly, so this test does not depend on the previous one having
        ' set them.
        gravar("update cb_parametros set usuario='LORDANOR',senha='1234',limite=100,limitemaximo=200")
        VariaveisPublicas.stSMS.sms_api = True
        pela_ribbon("BarButtonItem64", Sub(f)
                                           If TypeOf f Is frmCDESC_Parametros Then
                                               ' Adding a message on the coupon parameters opens
                                               ' `frmCDESC_MensagemManutencao`, handled below,
                                               ' where the reminder text is saved.
                                               nav(f, "navNovoTexto")
                                           ElseIf TypeOf f Is frmCDESC_MensagemManutencao Then
                                               Dim frm = CType(f, frmCDESC_MensagemManutencao)
                                               frm.txtDescricao.Text = "LEMBRETE CUPOM"
                                               frm.txtTexto.Text = "CBNOME seu cupom de CBVALOR, codigo CBCODIGO, vale ate CBVALIDADE"
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' The customer as its screen saves it (bloqueiosms left out).
        gravar("insert into clientes (nome,fonecelular) values ('CLIENTE CTRL','11933334444')")
        Dim wn_cliente As Integer = consulta("select max(codigo) from clientes").Rows(0)(0)
        ' The credits as Gerar Crédito Cashback and Gerar Cupom record them.
        Dim tbVendas As New DataTable("vendas")
        tbVendas.Columns.Add("codigo", GetType(Integer))
        ' One cashback credit of 7.5 (code 111111) and two coupons of 10 (222222) and 25 (333333)
        ' for the same customer; the codes are what the control screens must list.
        Assert.True(WebServiceLocal.CB_RegistrarLordaNor(1, wn_cliente, "111111", "11933334444", 7.5F, 1, 1, 1, 30, 1, tbVendas).Rows(0)("vf"))
        Assert.True(WebServiceLocal.CDESC_RegistrarLordaNor(1, wn_cliente, "222222", "11933334444", 10, 2, 1, 1, 30, 1, 0).Rows(0)("vf"))
        Assert.True(WebServiceLocal.CDESC_RegistrarLordaNor(1, wn_cliente, "333333", "11933334444", 25, 3, 1, 1, 30, 1, 0).Rows(0)("vf"))

        Dim wl_codigos As New List(Of String)
        Dim wc_retorno As String = ""
        ' Only `BarButtonItem233` sends an SMS; the joined list must be exactly the three codes in
        ' this order, so each code is listed once across the three screens.
        For Each wc_item As String In {"BarButtonItem227", "BarButtonItem233", "BarButtonItem234"}
            pela_ribbon(wc_item, Sub(f)
                                     ' The handler reaches controls by name through `ctl` because
                                     ' the same code serves both the cashback and the coupon
                                     ' control screens.
                                     If TypeOf f Is frmCB_Administrar Or TypeOf f Is frmCDESC_Administrar Then
                                         Try
                                             ctl(f, "opTipoFiltro").EditValue = 1
                                             ' Value 2 is set on each of the four optional
                                             ' filters, leaving only the status filter (open
                                             ' credits) to restrict the list.
                                             For Each wc_opcao As String In {"optEmissao", "optValidade", "optDias", "optComprasPeriodo"}
                                                 ctl(f, wc_opcao).EditValue = 2
                                             Next
                                             ctl(f, "optStatus").EditValue = 1
                                             ctl(f, "cmbStatus").EditValue = 1
                                             ctl(f, "SimpleButton8").PerformClick()
                                             For Each r As DataRow In CType(ctl(f, "CbadministrarBindingSource").DataSource, DataTable).Select("cod_cliente=" & wn_cliente)
                                                 wl_codigos.Add(r("codigocb").ToString)
                                                 If wc_item = "BarButtonItem233" Then
                                                     r("ok") = True
                                                     ' Sending opens `frmCB_SelecionarTexto`, which the
                                                     ' branch below confirms with its default text; the
                                                     ' row's `retorno` is read after the send.
                                                     nav(f, "cmdEnviarSMS")
                                                     wc_retorno = r("retorno").ToString
                                                 End If
                                             Next
                                         Catch ex As Exception
                                             ' The error is kept in `wl_mensagens`, so the
                                             ' assertion after the loop shows it rather than
                                             ' losing it inside the ribbon callback.
                                             wl_mensagens.Add(If(ex.InnerException, ex).ToString)
                                         End Try
                                     ElseIf TypeOf f Is frmCB_SelecionarTexto Then
                                         CType(f, frmCB_SelecionarTexto).cmdConfirma.PerformClick()
                                     End If
                                 End Sub)
        Next
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.Equal("111111;222222;333333", String.Join(";", wl_codigos))
        Assert.Equal("000", wc_retorno)
        ' One message when the coupon was recorded, one for the reminder.
        Assert.Equal(2, consulta("select count(*) from cb_mensagem inner join cb_cabec on cb_mensagem.cod_cabec=cb_cabec.codigo where cb_cabec.codigocb='222222' and cb_cabec.cod_cliente=" & wn_cliente).Rows(0)(0))
    End Sub

    ' CBMAXVALOR: the purchase of which the credit is the minimum percentage, in whole reais rounded up.
    <Fact>
    Public Sub Valor_maximo_da_mensagem_arredonda_para_cima()
        ' A credit of 10 at a 30% minimum is a purchase of 33.33, which rounds up to 34; at 40% it
        ' is exactly 25, so nothing is rounded.
        Assert.Equal(Format(34, "n2"), RotinasWeb.gerar_mensagem_sms_cashback("CBMAXVALOR", "FULANO", Today, 10, "1", 1, 30, 2, 0, Today))
        Assert.Equal(Format(25, "n2"), RotinasWeb.gerar_mensagem_sms_cashback("CBMAXVALOR", "FULANO", Today, 10, "1", 1, 40, 2, 0, Today))
    End Sub

End Class
