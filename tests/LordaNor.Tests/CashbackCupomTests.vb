' Cashback and discount coupons: credits made for a customer's sales and sent by SMS, and the control screens.
Imports System.Windows.Forms
Imports LordaNor

Public Class CashbackCupomTests
    Inherits TesteRibbon

    Private Sub gravar(wc_sql As String)
        Using cn As New SqlClient.SqlConnection(BancoTeste.conexao_direta())
            cn.Open()
            Using cm As New SqlClient.SqlCommand(wc_sql, cn)
                cm.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub nav(frm As Form, wc_item As String)
        frm.GetType().GetMethod(wc_item & "_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
    End Sub

    <Fact>
    Public Sub Credito_cashback_gerado_para_venda_do_cliente_e_enviado_por_sms()
        ' The SMS account has no screen in the program; the sale, its payment and the customer come from the tills.
        ' The payment form is saved as its screen saves it (cashback left out).
        gravar("update cb_parametros set usuario='LORDANOR',senha='1234'")
        Dim wc_nome As String = "CLIENTE CB " & Format(Now, "HHmmssfff")
        Dim tbLojas As New DataTable("lojas")
        tbLojas.Columns.Add("codigo", GetType(Integer))
        Assert.True(WebServiceLocal.frmVendaPagtoManutencao_GravaINovo(1, Left(wc_nome, 31), "", 1, tbLojas, "S", "", 0, False, "", False, 0, 0).Rows(0)("vf"))
        Dim wn_pagto As Integer = consulta("select max(codigo) from venda_pagto").Rows(0)(0)
        gravar("insert into clientes (nome,fonecelular) values ('" & wc_nome & "','11911112222')")
        Dim wn_cliente As Integer = consulta("select max(codigo) from clientes").Rows(0)(0)
        gravar("insert into venda_cabec (cod_loja,dtvenda,hrvenda,vlliquido,vldesconto,codcliente,cod_tipo,bccomissao) values (1,'" & Format(Today.AddDays(-1), "yyyy-MM-dd") & "','10:15:00',200,0," & wn_cliente & ",0,0)")
        Dim wn_venda As Integer = consulta("select max(codigo) from venda_cabec").Rows(0)(0)
        gravar("insert into venda_financeiro (cod_origem,cod_pagto,valor) values (" & wn_venda & "," & wn_pagto & ",200)")

        ' Parameters: SMS limits, 5% on the payment form and the first-contact message (made initial by the support user).
        VariaveisPublicas.stUsuario.descricao = "VELMEREX"
        pela_ribbon("BarButtonItem62", Sub(f)
                                           If TypeOf f Is frmCB_Parametros Then
                                               Dim frm = CType(f, frmCB_Parametros)
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(frm.dsTabelas.Tables("venda_pagto").Rows.IndexOf(frm.dsTabelas.Tables("venda_pagto").Select("codigo=" & wn_pagto)(0)))
                                               nav(frm, "navAlteraForma")
                                               If frm.dsTabelas.Tables("cb_tipomensagem").Select("msginicial=1").Length = 0 Then
                                                   nav(frm, "navNovoTexto")
                                                   frm.GridView2.FocusedRowHandle = frm.GridView2.GetRowHandle(frm.dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1)
                                                   nav(frm, "navTipoInicial")
                                               End If
                                               frm.calpercentualmin.Value = 30
                                               frm.spLimite.Value = 100
                                               frm.spLimiteMaximo.Value = 200
                                               frm.cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmCB_PercentualCashBack Then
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
                                               lin = CType(frm.GerarcreditoBindingSource.DataSource, DataTable).Select("codcliente=" & wn_cliente)(0)
                                               lin("ok") = True
                                               nav(frm, "navEnviarSMS")
                                           End If
                                       End Sub)
        Assert.Equal(10D, CDec(lin("valorcashback")))
        Assert.Equal("000", lin("retorno").ToString)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Dim tbCb As DataTable = consulta("select cod_status,vlemissao from cb_cabec where cod_cliente=" & wn_cliente)
        Assert.Equal(1, tbCb.Rows.Count)
        Assert.Equal(10D, CDec(tbCb.Rows(0)("vlemissao")))
    End Sub

End Class
