' Screens reached as the program reaches them: a child from its parent's link, a screen opened in the state its item sets,
' the generic register of a basic table, a screen nothing opened given its ribbon item, and the ribbon's layout.
Imports System.Windows.Forms
Imports LordaNor

''' <summary>
''' Uses pela_ribbon, clicar, consulta and wl_mensagens from TesteRibbon: each modal screen a ribbon
''' item opens goes once through the test's lambda and is then closed.
''' </summary>
Public Class TelasUnidasTests
    Inherits TesteRibbon

    <Fact>
    Public Sub Transferencia_entre_contas_pela_conta_corrente()
        ' No screen creates a bank account: the second account is made here.
        consulta("insert into cp_contacorrente (codigo,descricao,ativo) values (906,'CONTA TESTE TRANSFERENCIA',1)")
        ' The lambda runs for the parent screen and again for each child that opens, so the type
        ' checks pick what to do with each one.
        pela_ribbon("BarButtonItem218", Sub(f)
                                            If TypeOf f Is frmContaCorrente Then
                                                ' The parent's transfer item opens the transfer
                                                ' screen modally; the timer then sends that screen
                                                ' back through this same lambda.
                                                clicar(f, CType(f, frmContaCorrente).navTransferir)
                                            ElseIf TypeOf f Is frmContaCorrenteTransferencia Then
                                                Dim frm = CType(f, frmContaCorrenteTransferencia)
                                                ' Account 1 gives the money and account 906,
                                                ' inserted above, receives it.
                                                frm.lookConta.EditValue = 1
                                                frm.lookContaEntra.EditValue = 906
                                                frm.calValor.Value = 123.45
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        ' The receiving account gets a credit (valorc) equal to the amount.
        Assert.Equal(123.45D, CDec(consulta("select valorc from cp_extrato where cod_cc=906").Rows(0)("valorc")))
        ' The giving account gets exactly one debit (valord) of the same amount.
        Assert.Equal(1, consulta("select codigo from cp_extrato where cod_cc=1 and valord=123.45").Rows.Count)
    End Sub

    <Fact>
    Public Sub Tipo_de_documento_do_crediario_pelo_seu_item()
        Dim wc_nome As String = "DOC CRED " & Format(Now, "HHmmssfff")
        ' The document type is added from its list screen through its Incluir item, as a user
        ' would add it.
        pela_ribbon("BarButtonItem302", Sub(f)
                                            If TypeOf f Is frmTipoDocDigital Then
                                                clicar(f, CType(f, frmTipoDocDigital).navIncluir)
                                            ElseIf TypeOf f Is frmTipoDocDigitalManutencao Then
                                                Dim frm = CType(f, frmTipoDocDigitalManutencao)
                                                frm.txtDescricao.Text = wc_nome
                                                frm.optObrigatorio.EditValue = True
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        ' The credit analysis lists the documents of tipo 3 (frmCredAnaliseCredito).
        Assert.Equal(3, CInt(consulta("select tipo from digital_tipodoc where descricao='" & wc_nome & "'").Rows(0)("tipo")))
    End Sub

    <Fact>
    Public Sub Link_para_fotos_da_cor_escolhida_do_modelo_escolhido()
        consulta("insert into fornecedor (fantasia,razao) values ('FORN LF','FORN LF')")
        consulta("insert into marca (descricao) values ('MARCA LF')")
        consulta("insert into modelo (descricao,cod_marca,cod_genero,cod_grupo,cod_categoria,ativo) values ('MODELO LF',(select max(codigo) from marca),1,1,1,1)")
        Dim wn_modelo As Integer = CInt(consulta("select max(codigo) as c from modelo").Rows(0)("c"))
        consulta("insert into modelo_cor (cod_modelo,cor_aux,precocusto,precovenda) values (" & wn_modelo & ",'VERDE',40,100)")
        Dim wn_cor As Integer = 0
        ' Three screens open in a chain: model list, then colour choice, then photo links; the
        ' last one is only read.
        pela_ribbon("BarButtonItem29", Sub(f)
                                           If TypeOf f Is frmModelos Then
                                               Dim frm = CType(f, frmModelos)
                                               ' The filter leaves only the model inserted above,
                                               ' so row 0 is that model.
                                               frm.filtrar_codigo_produto(wn_modelo)
                                               frm.GridView1.FocusedRowHandle = 0
                                               frm.cmdSelecionarProduto.PerformClick()
                                           ElseIf TypeOf f Is frmLinkFotosSelecionarCor Then
                                               clicar(f, CType(f, frmLinkFotosSelecionarCor).navSelecionar)
                                           ElseIf TypeOf f Is frmLinkFotosCor Then
                                               ' The global colour record the chain fills in is
                                               ' read while the last screen is open.
                                               wn_cor = stModeloCor.cod_modelocor
                                           End If
                                       End Sub)
        Assert.Equal("", String.Join(";", wl_mensagens))
        Assert.Equal(CInt(consulta("select codigo from modelo_cor where cor_aux='VERDE' and cod_modelo=" & wn_modelo).Rows(0)("codigo")), wn_cor)
    End Sub

    <Fact>
    Public Sub Tamanhos_de_uma_grade_pelo_cadastro_padrao()
        ' Shared with the lambda, so the ten sizes get the names N30 through N39 in the order they
        ' are added.
        Dim wn_tamanho As Integer = 30
        pela_ribbon("BarButtonItem308", Sub(f)
                                            If TypeOf f Is frmCadastroPadrao Then
                                                ' Each click opens a new maintenance screen, which
                                                ' goes through the lambda before the next click.
                                                For wn_i As Integer = 1 To 10
                                                    clicar(f, CType(f, frmCadastroPadrao).navIncluir)
                                                Next
                                            ElseIf TypeOf f Is frmCadastroPadraoManutencao Then
                                                Dim frm = CType(f, frmCadastroPadraoManutencao)
                                                frm.txtDescricao.Text = "N" & wn_tamanho
                                                ' Incremented before Confirma, so the next screen's
                                                ' name goes up by one.
                                                wn_tamanho += 1
                                                frm.cmdConfirma.PerformClick()
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        ' Added in order, listed in order past the ninth size.
        Dim tb = consulta("select descricao from tamanho where descricao like 'N%' order by ordem")
        ' Exactly ten sizes whose names start with N must be listed.
        Assert.Equal(10, tb.Rows.Count)
        Assert.Equal("N39", tb.Rows(9)("descricao").ToString)
    End Sub

    <Fact>
    Public Sub Compras_detalhado_pelo_seu_item_e_os_recebimentos_do_modelo()
        ' An order of one product, as the purchase order's save leaves it.
        consulta("insert into marca (descricao) values ('MARCA CD')")
        consulta("insert into modelo (descricao,cod_marca,cod_genero,cod_grupo,ativo) values ('MODELO CD',(select max(codigo) from marca),1,1,1)")
        consulta("insert into modelo_cor (cod_modelo,cor_aux,precocusto,precovenda) values ((select max(codigo) from modelo),'AZUL',40,100)")
        consulta("insert into produto (cod_modelocor,cod_tamanho,codbarras) values ((select max(codigo) from modelo_cor),1,'CD1')")
        consulta("insert into fornecedor (fantasia,razao) values ('FORN CD','FORN CD')")
        ' Payment form 0 and today's date for both emission and delivery.
        consulta("insert into pedcompra (codigopedido,cod_fornecedor,dtemissao,dtentrega,cod_formapagto) values ('PCD',(select max(codigo) from fornecedor),'" & Format(Today, "yyyy-MM-dd") & "','" & Format(Today, "yyyy-MM-dd") & "',0)")
        consulta("insert into pedcompra_item (cod_pedcompra,cod_loja,cod_produto,qtde,precocusto,precovenda) values ((select max(codigo) from pedcompra),1,(select max(codigo) from produto),6,40,100)")
        Dim wc_recebimentos As String = ""
        pela_ribbon("BarButtonItem319", Sub(f)
                                            If TypeOf f Is frmCR_Compras_Detalhado Then
                                                Dim frm = CType(f, frmCR_Compras_Detalhado)
                                                ' Pressed before the grid is read, so the rows are
                                                ' there to search.
                                                frm.SimpleButton5.PerformClick()
                                                For wn_h As Integer = 0 To frm.GridView1.RowCount - 1
                                                    ' Appending an empty string turns Nothing or DBNull
                                                    ' into an empty string; if several rows match, the
                                                    ' last one stays focused.
                                                    If frm.GridView1.GetRowCellValue(wn_h, "codigopedido") & "" = "PCD" Then frm.GridView1.FocusedRowHandle = wn_h
                                                Next
                                                clicar(frm, frm.navRecebimento)
                                            ElseIf TypeOf f Is frmEstoqueRecebimentos Then
                                                wc_recebimentos = CType(f, frmEstoqueRecebimentos).LabelControl1.Text
                                            End If
                                        End Sub)
        Assert.Empty(wl_mensagens)
        ' The receipts screen's label is expected to show the brand and then the model
        ' description.
        Assert.Equal("MARCA CD MODELO CD", wc_recebimentos)
    End Sub

    <Fact>
    Public Sub Cada_item_de_um_grupo_diz_sua_tela_e_os_atributos_tem_grupo()
        ' The main window is built but never shown, so its ribbon's pages and items can be read
        ' without opening it.
        Using frm As New frmInicial
            Dim wl_atributos As Boolean = False
            For Each pg As DevExpress.XtraBars.Ribbon.RibbonPage In frm.ribGeral.Pages
                For Each gr As DevExpress.XtraBars.Ribbon.RibbonPageGroup In pg.Groups
                    Dim captions = gr.ItemLinks.Select(Function(l) l.Item.Caption).ToList()
                    ' Within any one group, no two items have the same caption.
                    Assert.Equal(captions.Count, captions.Distinct().Count())
                    ' Or keeps the value True once any group holds the attributes item.
                    wl_atributos = wl_atributos Or gr.ItemLinks.Any(Function(l) l.Item Is frm.ribAtributos)
                Next
            Next
            Assert.True(wl_atributos)
        End Using
    End Sub

    ' The stock timer's update stamps the last synchronisation with its time, which the timer's checks compare by minutes.
    <Fact>
    Public Sub Sincronizacao_de_estoque_guarda_a_hora()
        ' Called directly; it returns True when the update succeeds.
        Assert.True(automatizacao_estoque.atualizar_data_estoque_marketplace())
        ' A stored time within the last five minutes shows this call wrote it.
        Assert.True(CDate(consulta("select sincro_estoque_data from mp_parametros").Rows(0)(0)) > Now.AddMinutes(-5))
    End Sub

End Class
