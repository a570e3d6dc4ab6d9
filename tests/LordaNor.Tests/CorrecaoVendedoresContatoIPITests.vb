' Operações de Venda › Detalhes › Corrigir's Excluir of a form just added, Vendedores' filter, the
' Contato com o Cliente screens' Filtrar and Nova Nota's IPI CST of a reduced item; through the ribbon and the note's Salvar
' against the SQL Server stand-in.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Each test inserts its own rows, walks one chain of screens through the ribbon or a form opened
''' directly, then checks the messages and the database. Both Corrigir tests share one path:
''' Operações de Venda searched on a fixed future date and a store made for the run, Detalhes on the
''' first sale, then Corrigir, where the payment grid is edited. The Vendedores and Contato tests
''' read grids after setting their filters. The IPI test fills a new note by hand and saves it while
''' a timer answers its dialogs.
''' </summary>
Public Class CorrecaoVendedoresContatoIPITests
    Inherits TesteRibbon

    ' Corrigir: a cash form given in the dialog, removed with Excluir and given again, saves as the sale's payment; also for
    ' an operation of type 4 (above venda/delivery/pedido), whose success is read and reported.
    <Theory>
    <InlineData(1)>
    <InlineData(4)>
    Public Sub Corrigir_exclui_a_forma_recem_incluida(wn_tipo As Integer)
        ' A fixed future day and a store made for this run keep the search to this one sale.
        Dim wd_dia As New Date(2035, 5, 20)
        Dim wc As String = Format(Now, "HHmmssff")
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "EXC " & wc)
        ' Two payment forms named for this run: the sale starts paid with the first, and the
        ' dialog below always picks the second.
        Dim wn_antiga As Integer = forma("DIN A " & wc, 1)
        Dim wn_nova As Integer = forma("DIN B " & wc, 1)
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (@p0, @p1, 1, @p2, '10:00', 'CAIXA01', 80, 0, 80)", "venda_cabec", wn_loja, wn_tipo, wd_dia)
        ' A single payment of 80 with the old form at status 1, matching the sale's vlliquido.
        sql("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia) values (@p0, @p1, @p2, 80, 1, @p3, @p4, '', 1)", wn_venda, wn_tipo, wn_antiga, wd_dia, wn_loja)
        pela_ribbon("BarButtonItem51", Sub(f)
                                           If TypeOf f Is frmOperacoesVenda Then
                                               Dim frm = CType(f, frmOperacoesVenda)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.LookUpEdit2.EditValue = wn_loja
                                               ' Search, focus the only sale, then open its
                                               ' details; the detail screen in turn leads to
                                               ' Corrigir.
                                               frm.SimpleButton5.PerformClick()
                                               frm.GridView1.FocusedRowHandle = 0
                                               nav(frm, "navDetalhes")
                                           ElseIf TypeOf f Is frmListagemCaixaDetalheVenda Then
                                               nav(f, "navCorrigir")
                                           ElseIf TypeOf f Is frmMovimentoFinanceiroCorrigir Then
                                               Dim frm = CType(f, frmMovimentoFinanceiroCorrigir)
                                               ' Add a form (the dialog below picks wn_nova), focus
                                               ' row 0 and remove it with SimpleButton1, then add
                                               ' one again and confirm.
                                               frm.SimpleButton2.PerformClick()
                                               frm.GridView2.FocusedRowHandle = 0
                                               frm.SimpleButton1.PerformClick()
                                               frm.SimpleButton2.PerformClick()
                                               frm.cmdConfirma.PerformClick()
                                           ElseIf TypeOf f Is frmEscolherFormaPagto Then
                                               Dim frm = CType(f, frmEscolherFormaPagto)
                                               Dim tb As DataTable = frm.GridControl1.DataSource
                                               ' The form's row is found in the grid's DataTable
                                               ' and its index turned into a row handle, so the
                                               ' choice holds whatever order the grid shows.
                                               frm.GridView1.FocusedRowHandle = frm.GridView1.GetRowHandle(tb.Rows.IndexOf(tb.Select("codigo=" & wn_nova)(0)))
                                               frm.cmdConfirma.PerformClick()
                                           End If
                                       End Sub)
        ' The success text must be the only message, for both operation types.
        Assert.Equal("Pagamento corrigido com sucesso.", String.Join(";", wl_mensagens))
        ' CInt drops the decimals so the value reads "80"; exactly one row must remain, with the
        ' new form.
        Assert.Equal(wn_nova & " 80", String.Join(";", consulta("select cod_pagto, valor from venda_financeiro where cod_tipo=" & wn_tipo & " and cod_origem=" & wn_venda).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & CInt(r(1)))))
    End Sub

    ' Corrigir: a payment already reconciled (status 2) but with no IDpagto stays locked; Excluir refuses it.
    <Fact>
    Public Sub Corrigir_nao_exclui_a_forma_conciliada()
        Dim wd_dia As New Date(2035, 5, 21)
        Dim wc As String = Format(Now, "HHmmssff")
        Dim wn_loja As Integer = novo("insert into loja (fantasia, razao, ativo, ativoretaguarda, inventario_inicial) values (@p0, @p0, 1, 1, 0)", "loja", "CNC " & wc)
        Dim wn_forma As Integer = forma("DIN C " & wc, 1)
        Dim wn_venda As Integer = novo("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, estacao, vlliquido, vldesconto, bccomissao) values (@p0, 1, 1, @p1, '10:00', 'CAIXA01', 80, 0, 80)", "venda_cabec", wn_loja, wd_dia)
        ' Two payments of the same form on the sale: 30 at status 2 and 50 at status 1.
        sql("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia) values (@p0, 1, @p1, 30, 1, @p2, @p3, '', 2)", wn_venda, wn_forma, wd_dia, wn_loja)
        sql("insert into venda_financeiro (cod_origem, cod_tipo, cod_pagto, valor, parcelas, data, cod_loja, nsu, cod_statusconcilia) values (@p0, 1, @p1, 50, 1, @p2, @p3, '', 1)", wn_venda, wn_forma, wd_dia, wn_loja)
        Dim wn_linhas As Integer = -1
        pela_ribbon("BarButtonItem51", Sub(f)
                                           If TypeOf f Is frmOperacoesVenda Then
                                               Dim frm = CType(f, frmOperacoesVenda)
                                               frm.dtInicio.DateTime = wd_dia : frm.dtFinal.DateTime = wd_dia
                                               frm.LookUpEdit2.EditValue = wn_loja
                                               frm.SimpleButton5.PerformClick()
                                               frm.GridView1.FocusedRowHandle = 0
                                               nav(frm, "navDetalhes")
                                           ElseIf TypeOf f Is frmListagemCaixaDetalheVenda Then
                                               nav(f, "navCorrigir")
                                           ElseIf TypeOf f Is frmMovimentoFinanceiroCorrigir Then
                                               Dim frm = CType(f, frmMovimentoFinanceiroCorrigir)
                                               ' Row 0 is focused and SimpleButton1 is tried on it;
                                               ' the row count is read right after.
                                               frm.GridView2.FocusedRowHandle = 0
                                               frm.SimpleButton1.PerformClick()
                                               wn_linhas = frm.DsCaixa.pagto_venda.Rows.Count
                                           End If
                                       End Sub)
        Assert.Equal("Esta forma de pagamento não pode ser excluída.", String.Join(";", wl_mensagens))
        ' One row is expected in pagto_venda after the refused removal.
        Assert.Equal(1, wn_linhas)
    End Sub

    ' Vendedores opens on the active sellers; its filter's check box, unticked, shows the inactive one, which Ativar/Inativar
    ' makes active again.
    <Fact>
    Public Sub Vendedor_inativo_visto_sem_o_filtro_e_ativado()
        sql("update loja set ativo=1")
        ' Inserted inactive (ativo 0) under a clock-based name.
        Dim wn_vendedor As Integer = novo("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values (@p0, 1, 1, 5, 0)", "vendedor", "INATIVO " & Format(Now, "HHmmssfff"))
        Dim wn_linha As Integer
        pela_ribbon("BarButtonItem327", Sub(f)
                                            If TypeOf f Is frmVendedores Then
                                                Dim frm = CType(f, frmVendedores)
                                                ' Single throws unless exactly one visible check box
                                                ' carries this filter text.
                                                Dim filtro = todos(frm).OfType(Of CheckBox).Single(Function(c) c.Visible AndAlso c.Text = "[ativo] = true")
                                                filtro.Checked = False
                                                ' The handle comes from the seller's index in
                                                ' tbvendedor and is asserted non-negative at the
                                                ' end.
                                                wn_linha = frm.GridView1.GetRowHandle(frm.tbvendedor.Rows.IndexOf(frm.tbvendedor.Select("codigo=" & wn_vendedor)(0)))
                                                frm.GridView1.FocusedRowHandle = wn_linha
                                                nav(frm, "navStatus")
                                            ElseIf TypeOf f Is frmVendedoresStatus Then
                                                ' True in the status dialog must leave
                                                ' vendedor.ativo true, as the last assert checks.
                                                CType(f, frmVendedoresStatus).RadioGroup1.EditValue = True
                                                CType(f, frmVendedoresStatus).cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        Assert.True(wn_linha >= 0)
        Assert.True(CBool(sql("select ativo from vendedor where codigo=@p0", wn_vendedor)))
    End Sub

    ' Contato com o Cliente Cashback and Cupom de Desconto list the customer's open credit of the store; with the seller
    ' shown, the seller of the customer's sale.
    <Fact>
    Public Sub Contato_lista_cashback_e_cupom_com_o_vendedor()
        Dim wc As String = "CONTATO " & Format(Now, "HHmmssfff")
        ' Customer, seller and sale share one name, so the seller column can be compared with it.
        Dim wn_cliente As Integer = novo("insert into clientes (nome, fonecelular) values (@p0, '11955556666')", "clientes", wc)
        Dim wn_vendedor As Integer = novo("insert into vendedor (descricao, cod_loja, cod_tipo, comissao, ativo) values (@p0, 1, 1, 5, 1)", "vendedor", wc)
        sql("insert into venda_cabec (cod_loja, cod_tipo, cod_usuario, dtvenda, hrvenda, vlliquido, codcliente, cod_vendedor) values (1, 1, 1, @p0, '10:00', 50, @p1, @p2)", Today, wn_cliente, wn_vendedor)
        ' Registers a cashback and a discount coupon for the customer; each must report vf true.
        Assert.True(WebServiceLocal.CB_RegistrarLordaNor(1, wn_cliente, "CB" & wn_cliente, "11955556666", 12.5F, 1, 1, 1, 5, 1, New DataTable).Rows(0)("vf"))
        Assert.True(WebServiceLocal.CDESC_RegistrarLordaNor(1, wn_cliente, "CD" & wn_cliente, "11955556666", 10, 2, 1, 1, 5, 1, 0).Rows(0)("vf"))
        Dim wc_lista As New List(Of String)
        ' Both items share one callback, and only BarButtonItem239 sets optVendedor to "S".
        For Each wc_item As String In {"BarButtonItem238", "BarButtonItem239"}
            pela_ribbon(wc_item, Sub(f)
                                     Dim frm = CType(f, frmCB_ContatoLoja)
                                     frm.LookUpEdit2.EditValue = 1
                                     frm.optVendedor.EditValue = If(wc_item = "BarButtonItem239", "S", "N")
                                     frm.SimpleButton5.PerformClick()
                                     ' Only rows of this customer are kept, each as its code plus
                                     ' the display text of GridColumn2.
                                     For i = 0 To frm.GridView1.RowCount - 1
                                         If frm.GridView1.GetRowCellValue(i, "cod_cliente") = wn_cliente Then wc_lista.Add(frm.GridView1.GetRowCellValue(i, "codigocb") & " " & frm.GridView1.GetRowCellDisplayText(i, frm.GridColumn2))
                                     Next
                                 End Sub)
        Next
        Assert.True(wl_mensagens.Count = 0, String.Join(";", wl_mensagens))
        ' The cashback row, opened with "N", shows an empty seller, while the coupon row shows the
        ' seller's name, which is wc.
        Assert.Equal("CB" & wn_cliente & " ;CD" & wn_cliente & " " & wc, String.Join(";", wc_lista))
    End Sub

    ' Nova Nota: an item with a 40 % base reduction, on a CFOP whose reduction CSTs are empty, is saved with the CFOP's
    ' normal ICMS and IPI CSTs.
    <Fact>
    Public Sub Item_reduzido_leva_o_cst_de_ipi_do_cfop()
        Dim wn_cfop As Integer = 95121
        sql("insert into loja (fantasia, razaonfe, serie, ultimanota, cod_regime, ie, cnpj) values ('LOJA IPI', 'LOJA IPI LTDA', 1, 900, 3, 'ISENTO', '11.222.333/0001-81')")
        ' Inserted only when absent, so reruns reuse the same CFOP row.
        If consulta("select codigo from nfe_cfop where codigo=" & wn_cfop).Rows.Count = 0 Then
            ' Normal ICMS CST 00 and IPI CST 53, with both reduction CSTs empty.
            sql("insert into nfe_cfop (codigo, descricao, natureza, devolucao, n_icms_aliquota, n_icms_cst, n_icms_cstreducao, n_ipi_aliquota, n_ipi_cst, n_ipi_cstreducao, n_pis_aliquota, n_pis_cst, n_cofins_aliquota, n_cofins_cst, optbasenormalicms, opticmstabelanormal, obs1normal, obs2normal, obs3normal, obs4normal) " &
                "values (@p0, 'VENDA IPI', 'VENDA DE MERCADORIA', 0, 12, '00', '', 0, '53', '', 1, '01', 3, '01', 1, 1, '', '', '', '')", wn_cfop)
        End If
        sql("update parametros set descricaoitemnfe=1 where descricaoitemnfe is null")
        ' codemissor is the highest store code, taken as the store inserted above.
        VariaveisPublicas.stNFE = New VariaveisPublicas.StructureNFE With {.procedencia = "N", .operacao = "I", .codcfop = wn_cfop, .codemissor = sql("select max(codigo) from loja")}
        ' This WinForms timer ticks on the UI thread while modal dialogs run, clicking Sim on
        ' confirmations and Ok on messages so the save isn't blocked.
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    ' ToList copies OpenForms first, since clicking closes forms
                                    ' and would change the collection during the loop.
                                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                        If TypeOf f Is frmConfirma Then CType(f, frmConfirma).cmdSim.PerformClick()
                                        If TypeOf f Is frmMensagem Then CType(f, frmMensagem).cmdOk.PerformClick()
                                    Next
                                End Sub
            tm.Start()
            Using frm As New frmNFE_Nota
                frm.Show()
                frm.optPessoa.EditValue = 1 : frm.txtRazao.Text = "CLIENTE IPI" : frm.txtCPF.Text = "529.982.247-25"
                frm.txtCEP.Text = "01001-000" : frm.txtLogradouro.Text = "PRACA DA SE" : frm.txtNumero.Text = "1"
                frm.txtBairro.Text = "SE" : frm.txtCidade.Text = "SAO PAULO" : frm.SpinEdit1.EditValue = 3550308
                frm.cmbEstado.EditValue = "SP"
                Dim rw As DataRow = frm.DsNFE.nfe_itens.NewRow
                rw("codigoproduto") = "555" : rw("descricaoproduto") = "PRODUTO IPI" : rw("ncm") = "61091000" : rw("unidadeproduto") = "UN"
                rw("qtd") = 2 : rw("precobruto") = 50D : rw("desconto") = 0D
                frm.DsNFE.nfe_itens.Rows.Add(rw)
                ' The 40 % reduction is set after the row is already in nfe_itens.
                rw("reducaobase") = 40
                ' BarButtonItem1 saves, after which stNFE.confirma and stNFE.codnota are read.
                frm.BarButtonItem1.PerformClick()
            End Using
        End Using
        Assert.True(VariaveisPublicas.stNFE.confirma)
        With consulta("select p_icms_cst, p_ipi_cst from nfe_itens where cod_cabec=" & VariaveisPublicas.stNFE.codnota).Rows(0)
            ' The CFOP's normal CSTs are expected because its reduction CSTs are empty.
            Assert.Equal("00 53", .Item("p_icms_cst") & " " & .Item("p_ipi_cst"))
        End With
    End Sub

End Class
