Partial Public Class frmInicial

    ''' <summary>
    ''' Each handler in this file opens a form's VB default instance with ShowDialog, so this form
    ''' waits until that one closes. A form that disposed itself, as the screens here do with
    ''' Me.Dispose, is created anew on the next click and runs its Load again.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        frmAcessoClientesVelmerex.ShowDialog()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        frmAcessoDemonstrativo.ShowDialog()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        frmChamadoAdm.ShowDialog()
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        frmArquivoCodigos.ShowDialog()
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        frmLogConfigurar.ShowDialog()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        frmPastaDigital.ShowDialog()
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        frmControleAcesso.ShowDialog()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        frmControleAcessoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        frmLojasLicencas.ShowDialog()
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        frmGerarArquivoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        frmLogVisualizar.ShowDialog()
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' stLoja is a shared structure, so selecionar is set False on every click instead of
        ' keeping a True that other code left.
        stLoja.selecionar = False
        frmLojas.ShowDialog()
    End Sub

    Private Sub BarButtonItem240_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem240.ItemClick
        frmMenuPersonalizado.ShowDialog()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        frmOcorrenciasGeral.ShowDialog()
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        frmOutrosParametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        frmStatusComunicacaoLojas.ShowDialog()
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        ' The three frmTipoDocDigital buttons differ only in stDigital.tipo, 1, 2 or 3, so it is
        ' set right before each open.
        stDigital.tipo = 1
        frmTipoDocDigital.ShowDialog()
    End Sub

    Private Sub BarButtonItem301_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem301.ItemClick
        ' Second of the three frmTipoDocDigital entries.
        stDigital.tipo = 2
        frmTipoDocDigital.ShowDialog()
    End Sub

    Private Sub BarButtonItem302_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem302.ItemClick
        ' Third of the three frmTipoDocDigital entries.
        stDigital.tipo = 3
        frmTipoDocDigital.ShowDialog()
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        frmUsuarios.ShowDialog()
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        frmRepresentantes.ShowDialog()
    End Sub

    Private Sub ribVELMEREX_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribVELMEREX.ItemClick
        frmVelmerex.ShowDialog()
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        frmCadastroGrade.ShowDialog()
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        frmCadastroMotoristas.ShowDialog()
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        frmClientesCampos.ShowDialog()
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        frmFeriados.ShowDialog()
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        frmVendaPagto.ShowDialog()
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        frmFormasPagamentoCompra.ShowDialog()
    End Sub

    ' frmLinkFotosCor edits the links of one colour of a model: the model is chosen first, then its colour.
    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        ' confirma is cleared before each dialog, so a True left by an earlier pick cannot start
        ' the next step.
        stModelo.confirma = False
        ' Both flags True, unlike the False pair that BarButtonItem212 sets for the same form.
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        ' Cleared to 0 so a supplier code left by another caller is not carried into frmModelos.
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
        If Not stModelo.confirma Then Exit Sub
        stModeloCor.confirma = False
        frmLinkFotosSelecionarCor.ShowDialog()
        ' Each step ends the chain on cancel, so frmLinkFotosCor opens only when both a model and
        ' a colour were confirmed.
        If Not stModeloCor.confirma Then Exit Sub
        frmLinkFotosCor.ShowDialog()
    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        frmModelosFotosFTP.ShowDialog()
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        frmUnidade.ShowDialog()
    End Sub

    Private Sub BarButtonItem212_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem212.ItemClick
        ' Both flags False, and no pick is read afterwards, so stModelo.confirma is left as it is.
        stModelo.botao_selecionar = False
        stModelo.so_botao_selecionar = False
        stModelo.cod_fornecedorfiltrar = 0
        frmModelos.ShowDialog()
    End Sub

    Private Sub BarButtonItem213_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem213.ItemClick
        ' The brand and category buttons both set stMarca.seleciona False before opening.
        stMarca.seleciona = False
        frmMarcas.ShowDialog()
    End Sub

    Private Sub BarButtonItem214_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem214.ItemClick
        ' The category register is opened after the same stMarca flag is cleared as for frmMarcas.
        stMarca.seleciona = False
        frmCategorias.ShowDialog()
    End Sub

    Private Sub BarButtonItem215_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem215.ItemClick
        frmModelosFotos.ShowDialog()
    End Sub

    ' The basic tables of the models: the generic register, as the Atributos items open it; code 1, the start row, stays.
    Private Sub BarButtonItem303_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem303.ItemClick
        ' The six model tables differ only in table name, caption and number argument (100 or 50),
        ' except tamanho.
        chamar_cadastro_padrao("grupo", "codigo", "descricao", "descricao", "", "Grupos", 100, False, True, False)
    End Sub

    Private Sub BarButtonItem304_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem304.ItemClick
        chamar_cadastro_padrao("genero", "codigo", "descricao", "descricao", "", "Gêneros", 100, False, True, False)
    End Sub

    Private Sub BarButtonItem305_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem305.ItemClick
        chamar_cadastro_padrao("colecao", "codigo", "descricao", "descricao", "", "Coleções", 50, False, True, False)
    End Sub

    Private Sub BarButtonItem306_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem306.ItemClick
        chamar_cadastro_padrao("subcategoria", "codigo", "descricao", "descricao", "", "Subcategorias", 50, False, True, False)
    End Sub

    Private Sub BarButtonItem307_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem307.ItemClick
        chamar_cadastro_padrao("cor", "codigo", "descricao", "descricao", "", "Cores", 100, False, True, False)
    End Sub

    Private Sub BarButtonItem308_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem308.ItemClick
        ' tamanho passes ordem as the fourth argument where the others pass descricao;
        ' frmHistoricoRecebimentoDetalhe also sorts sizes by that column. Its number is 5 and its
        ' first flag is True.
        chamar_cadastro_padrao("tamanho", "codigo", "descricao", "ordem", "", "Tamanhos", 5, True, True, False)
    End Sub

    ' The customers' tables that the customer, credit and profile screens pick from: the generic register; code 1, GERAL (not informed), stays.
    Private Sub ribClientesTabelas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem322.ItemClick, BarButtonItem323.ItemClick, BarButtonItem324.ItemClick, BarButtonItem325.ItemClick, BarButtonItem329.ItemClick
        ' IndexOf gives the clicked button's place, 0 to 4, which picks the table at the same
        ' place in the array below: BarButtonItem325 gives 3 and so clientes_grupo1. A button
        ' added to Handles but not to this array gives -1, and the indexing below throws.
        Dim wn_item As Integer = Array.IndexOf({BarButtonItem322, BarButtonItem323, BarButtonItem324, BarButtonItem325, BarButtonItem329}, e.Item)
        ' The button caption becomes the register title, so all five share one call; unlike the
        ' model tables, the ninth argument is False.
        chamar_cadastro_padrao({"a_sexo", "clientes_ecivil", "clientes_tiporesidencia", "clientes_grupo1", "clientes_grupo2"}(wn_item), "codigo", "descricao", "descricao", "", e.Item.Caption, 100, False, False, False)
    End Sub

    Private Sub ribEstoqueDrasalin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribEstoqueDrasalin.ItemClick
        frmEstoqueAnualDrasalin.ShowDialog()
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        frmAutoVerificarFilaAtualizacao.ShowDialog()
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        frmHistoricoPrecoPeriodo.ShowDialog()
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        frmInventarios.ShowDialog()
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem35.ItemClick
        frmTransferencias.ShowDialog()
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem36.ItemClick
        frmTransferenciaAuto.ShowDialog()
    End Sub

    Private Sub BarButtonItem216_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem216.ItemClick
        frmAtualizacaoGeralPrecos.ShowDialog()
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem37.ItemClick
        frmDefeitosFornecedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick
        frmDefeitos.ShowDialog()
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
        frmCompraXML.ShowDialog()
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        frmNotasRecebidas.ShowDialog()
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        frmOpenToBuy.ShowDialog()
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        frmSP_Recebimentos.ShowDialog()
    End Sub

    Private Sub BarButtonItem210_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem210.ItemClick
        ' Reset so a True left in the shared stPedido by another caller does not carry into this
        ' open.
        stPedido.somenteselecionar = False
        frmPedidos.ShowDialog()
    End Sub

    Private Sub BarButtonItem211_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem211.ItemClick
        ' All four shared stFornecedor flags are cleared, so none left True by an earlier caller
        ' carries over.
        stFornecedor.mostrarelecionar = False
        stFornecedor.somenteselecionar = False
        stFornecedor.pedidocompra = False
        stFornecedor.permitirindefinido = False
        frmFornecedor.ShowDialog()
    End Sub

    Private Sub ribDraveVex01_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribDraveVex01.ItemClick
        frmAcompanhamentoVendasDraveVex.ShowDialog()
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick
        frmClientesCrediario.ShowDialog()
    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem46.ItemClick
        frmEvroviaGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem47_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem47.ItemClick
        frmEvrovia.ShowDialog()
    End Sub

    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem48.ItemClick
        frmClientesEfetividadeCadastro.ShowDialog()
    End Sub

    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem49.ItemClick
        frmGarroria.ShowDialog()
    End Sub

    Private Sub BarButtonItem50_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem50.ItemClick
        frmVendaMovimento.ShowDialog()
    End Sub

    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        frmOperacoesVenda.ShowDialog()
    End Sub

    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick
        frmOperacoesVendaEX.ShowDialog()
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem54.ItemClick
        frmOperacoesVendaPagamento.ShowDialog()
    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        frmPedidosAbertoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick
        frmClientesRFV.ShowDialog()
    End Sub

    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick
        frmSacolaCliente.ShowDialog()
    End Sub

    Private Sub BarButtonItem58_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem58.ItemClick
        frmValePresente.ShowDialog()
    End Sub

    Private Sub BarButtonItem59_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem59.ItemClick
        frmValeTroca.ShowDialog()
    End Sub

    Private Sub ribVendasGrupoZenmetec_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribVendasGrupoZenmetec.ItemClick
        frmVendasGrupoPagtoZenmetec.ShowDialog()
    End Sub

    Private Sub BarButtonItem219_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem219.ItemClick
        frmListagemCaixa.ShowDialog()
    End Sub

    Private Sub BarButtonItem220_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem220.ItemClick
        ' Set to this form's class name before each open; BarButtonItem221 opens frmClientesPerfil
        ' without setting it.
        stCliente.nomeform = "frmInicial"
        frmClientesCadastro.ShowDialog()
    End Sub

    Private Sub BarButtonItem221_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem221.ItemClick
        frmClientesPerfil.ShowDialog()
    End Sub

    Private Sub BarButtonItem309_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem309.ItemClick
        frmAutorizacaoDesconto.ShowDialog()
    End Sub

    Private Sub BarButtonItem310_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem310.ItemClick
        frmAutorizacaoDescontoCadastrar.ShowDialog()
    End Sub

    Private Sub BarButtonItem60_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick
        ' This form, frmCB_GerarCreditos and frmCB_InstanciasWA open without setting
        ' codtipocashcupom, so it keeps whatever the last cashback or coupon button wrote.
        frmCB_EfetividadeCashback.ShowDialog()
    End Sub

    Private Sub BarButtonItem61_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick
        frmCB_GerarCreditos.ShowDialog()
    End Sub

    Private Sub cmdInstanciasWA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdInstanciasWA.ItemClick
        frmCB_InstanciasWA.ShowDialog()
    End Sub

    Private Sub BarButtonItem62_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem62.ItemClick
        ' 1 goes with the cashback forms here; the coupon buttons below use 2 and 3 with the CDESC
        ' forms.
        stCashBack.codtipocashcupom = 1
        frmCB_Parametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem227_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem227.ItemClick
        ' codtipocashcupom is not set here, so frmCB_Administrar opens with the last value
        ' written: 1, 2 or 3.
        frmCB_Administrar.ShowDialog()
    End Sub

    Private Sub BarButtonItem228_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem228.ItemClick
        ' Same as frmCB_Administrar: codtipocashcupom keeps its last value.
        frmCB_Gerencial.ShowDialog()
    End Sub

    Private Sub BarButtonItem238_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem238.ItemClick
        stCashBack.codtipocashcupom = 1
        ' frmCB_ContatoLoja is opened with 1 here and with 2 by BarButtonItem239.
        frmCB_ContatoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem63_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem63.ItemClick
        stCashBack.codtipocashcupom = 2
        ' The buttons for 2 and for 3 open the same three CDESC forms (gerar cupom, parâmetros,
        ' gerencial), and this value is the only thing that differs between the two sets.
        frmCDESC_GerarCupom.ShowDialog()
    End Sub

    Private Sub BarButtonItem64_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem64.ItemClick
        stCashBack.codtipocashcupom = 2
        frmCDESC_Parametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem65_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem65.ItemClick
        stCashBack.codtipocashcupom = 2
        frmCDESC_Gerencial.ShowDialog()
    End Sub

    Private Sub BarButtonItem230_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem230.ItemClick
        stCashBack.codtipocashcupom = 3
        ' The 3 counterpart of BarButtonItem63.
        frmCDESC_GerarCupom.ShowDialog()
    End Sub

    Private Sub BarButtonItem231_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem231.ItemClick
        stCashBack.codtipocashcupom = 3
        ' The 3 counterpart of BarButtonItem64.
        frmCDESC_Parametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem232_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem232.ItemClick
        stCashBack.codtipocashcupom = 3
        ' The 3 counterpart of BarButtonItem65.
        frmCDESC_Gerencial.ShowDialog()
    End Sub

    ' The coupon list in its register mode (Criar/Editar/Status), of coupons (2) or coupons in R$ (3); Gerar Cupons opens it to pick one.
    Private Sub ribCuponsDesconto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem287.ItemClick, BarButtonItem288.ItemClick
        ' Any item other than BarButtonItem287 gets 3, so a third button added to Handles would
        ' also open type 3.
        stCashBack.codtipocashcupom = If(e.Item Is BarButtonItem287, 2, 3)
        ' Reset on every open, since Gerar Cupons may have left it True.
        stCashBack.selecionacupom = False
        frmCDESC_ListaCupom.ShowDialog()
    End Sub

    Private Sub BarButtonItem233_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem233.ItemClick
        stCashBack.codtipocashcupom = 2
        ' frmCDESC_Administrar is reached with 2 here and with 3 from BarButtonItem234.
        frmCDESC_Administrar.ShowDialog()
    End Sub

    Private Sub BarButtonItem234_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem234.ItemClick
        stCashBack.codtipocashcupom = 3
        frmCDESC_Administrar.ShowDialog()
    End Sub

    Private Sub BarButtonItem239_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem239.ItemClick
        stCashBack.codtipocashcupom = 2
        ' The same contact form as BarButtonItem238, with 2 instead of 1.
        frmCB_ContatoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem66_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem66.ItemClick
        frmPR_Combos.ShowDialog()
    End Sub

    Private Sub BarButtonItem67_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem67.ItemClick
        frmProdutosPontuados.ShowDialog()
    End Sub

    Private Sub BarButtonItem68_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem68.ItemClick
        frmPR_Brinde.ShowDialog()
    End Sub

    Private Sub BarButtonItem69_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem69.ItemClick
        frmPR_MarcaCategoria.ShowDialog()
    End Sub

    Private Sub BarButtonItem312_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem312.ItemClick
        frmBancas.ShowDialog()
    End Sub

    Private Sub BarButtonItem311_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem311.ItemClick
        frmSMSLocal.ShowDialog()
    End Sub

    Private Sub BarButtonItem70_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem70.ItemClick
        frmComissoesCalculos.ShowDialog()
    End Sub

    Private Sub BarButtonItem71_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem71.ItemClick
        frmComissoesGrupoVendedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem72_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem72.ItemClick
        frmComissoesPremios.ShowDialog()
    End Sub

    Private Sub BarButtonItem73_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem73.ItemClick
        frmMetasLojas.ShowDialog()
    End Sub

    Private Sub BarButtonItem74_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem74.ItemClick
        frmMetasVendedores.ShowDialog()
    End Sub

    Private Sub BarButtonItem75_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem75.ItemClick
        frmComissoesPremiosLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem76_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem76.ItemClick
        frmComissoesPremiosEvolucao.ShowDialog()
    End Sub

    Private Sub BarButtonItem313_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem313.ItemClick
        frmComissoes.ShowDialog()
    End Sub

    Private Sub BarButtonItem77_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem77.ItemClick
        frmProvisoes.ShowDialog()
    End Sub

    Private Sub BarButtonItem78_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem78.ItemClick
        frmCP_CentroCusto.ShowDialog()
    End Sub

    Private Sub BarButtonItem79_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem79.ItemClick
        frmTitulo_Pagos.ShowDialog()
    End Sub

    Private Sub BarButtonItem80_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem80.ItemClick
        frmTitulo_Incidencia.ShowDialog()
    End Sub

    Private Sub BarButtonItem81_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem81.ItemClick
        frmTitulo_Pagar.ShowDialog()
    End Sub

    Private Sub BarButtonItem82_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem82.ItemClick
        frmCP_DespesasAcumuladas.ShowDialog()
    End Sub

    Private Sub BarButtonItem83_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem83.ItemClick
        frmEntradasSaidasCC.ShowDialog()
    End Sub

    Private Sub BarButtonItem84_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem84.ItemClick
        frmCP_GrupoConta.ShowDialog()
    End Sub

    Private Sub BarButtonItem85_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem85.ItemClick
        frmPagamentosLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem86_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem86.ItemClick
        frmCP_SubgrupoConta.ShowDialog()
    End Sub

    Private Sub BarButtonItem217_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem217.ItemClick
        frmNotas.ShowDialog()
    End Sub

    Private Sub BarButtonItem218_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem218.ItemClick
        frmContaCorrente.ShowDialog()
    End Sub

    Private Sub BarButtonItem314_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem314.ItemClick
        frmProvisoes_Pagar.ShowDialog()
    End Sub

    Private Sub BarButtonItem88_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem88.ItemClick
        frmCO_BaixaParcelasArquivo.ShowDialog()
    End Sub

    Private Sub BarButtonItem89_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem89.ItemClick
        frmConsultaConciliacao.ShowDialog()
    End Sub

    Private Sub BarButtonItem90_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem90.ItemClick
        frmCO_Conciliados.ShowDialog()
    End Sub

    Private Sub BarButtonItem91_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem91.ItemClick
        frmCO_NaoConciliados.ShowDialog()
    End Sub

    Private Sub BarButtonItem326_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem326.ItemClick
        frmCO_LeituraArquivo.ShowDialog()
    End Sub

    Private Sub BarButtonItem92_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem92.ItemClick
        frmDRELojas.ShowDialog()
    End Sub

    Private Sub BarButtonItem93_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem93.ItemClick
        frmDREComparativo.ShowDialog()
    End Sub

    Private Sub BarButtonItem94_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem94.ItemClick
        frmDRE.ShowDialog()
    End Sub

    Private Sub BarButtonItem95_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem95.ItemClick
        frmCP_GraficoCentroCusto.ShowDialog()
    End Sub

    Private Sub BarButtonItem96_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem96.ItemClick
        frmCP_GraficoGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem97_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem97.ItemClick
        frmCP_GraficoSubgrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem99_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem99.ItemClick
        frmPrevisaoPagamentoPedidovb.ShowDialog()
    End Sub

    Private Sub BarButtonItem100_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem100.ItemClick
        frmPrevisaoPedidosMes.ShowDialog()
    End Sub

    Private Sub BarButtonItem101_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem101.ItemClick
        frmPrevisaoFinanceira.ShowDialog()
    End Sub

    Private Sub BarButtonItem102_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem102.ItemClick
        ' "A" is set for both frmCredConsultaAbertoDetalhado and frmCredConsultaAgrupado;
        ' frmCredConsultaContratosEmitidos opens without any tipoconsulta.
        stCrediario.tipoconsulta = "A"
        frmCredConsultaAbertoDetalhado.ShowDialog()
    End Sub

    Private Sub BarButtonItem103_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem103.ItemClick
        frmCredAumentoLimite.ShowDialog()
    End Sub

    Private Sub BarButtonItem104_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem104.ItemClick
        stCrediario.tipoconsulta = "A"
        frmCredConsultaAgrupado.ShowDialog()
    End Sub

    Private Sub BarButtonItem105_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem105.ItemClick
        ' stCrediario.tipoconsulta is not set here, so it keeps the last value written.
        frmCredConsultaContratosEmitidos.ShowDialog()
    End Sub

    Private Sub BarButtonItem106_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem106.ItemClick
        frmCredFaixaAcordoAvista.ShowDialog()
    End Sub

    Private Sub BarButtonItem107_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem107.ItemClick
        frmCredFaixaAcordoParcelado.ShowDialog()
    End Sub

    Private Sub BarButtonItem108_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem108.ItemClick
        frmCredFaixasJuros.ShowDialog()
    End Sub

    Private Sub BarButtonItem109_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem109.ItemClick
        frmCredIntegracaoBoaVista.ShowDialog()
    End Sub

    Private Sub BarButtonItem110_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem110.ItemClick
        frmCredFaixasRenda.ShowDialog()
    End Sub

    Private Sub BarButtonItem111_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem111.ItemClick
        frmCredFaixaScore.ShowDialog()
    End Sub

    Private Sub BarButtonItem112_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem112.ItemClick
        frmCredParametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem113_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem113.ItemClick
        frmCredGeralLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem114_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem114.ItemClick
        frmCredGeralPlano.ShowDialog()
    End Sub

    Private Sub BarButtonItem116_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem116.ItemClick
        ' The pre-analysis takes the CPF as the customers screen asks for one.
        stCliente.exibirpessoa = False
        ' confirmacpfcnpj is cleared first, so only a confirmation in this dialog opens the
        ' pre-analysis.
        stCliente.confirmacpfcnpj = False
        ' codigo 0 drops any customer chosen earlier before the CPF is asked.
        stCliente.codigo = 0
        stCliente.tituloconfirmacpfcnpj = "CPF do Cliente"
        frmCPFClienteCrediario.ShowDialog()
        If stCliente.confirmacpfcnpj = False Then Exit Sub
        frmCredPreAnaliseBoaVista.ShowDialog()
    End Sub

    Private Sub BarButtonItem117_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem117.ItemClick
        frmCredResumoMensal.ShowDialog()
    End Sub

    Private Sub BarButtonItem118_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem118.ItemClick
        frmNFE_AutorizadosXML.ShowDialog()
    End Sub

    Private Sub BarButtonItem119_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem119.ItemClick
        frmNFCe_ArquivoINI.ShowDialog()
    End Sub

    Private Sub BarButtonItem120_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem120.ItemClick
        ' Three shared stNFE settings are fixed before the emitter list opens: selecionar False,
        ' emissorloja "E" and mostratodosemissores False, so values from an earlier caller do not
        ' apply.
        stNFE.selecionar = False
        stNFE.emissorloja = "E"
        stNFE.mostratodosemissores = False
        frmNFE_emissorlista.ShowDialog()
    End Sub

    Private Sub BarButtonItem121_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem121.ItemClick
        frmNFE_EntradasTrocaGeral.ShowDialog()
    End Sub

    Private Sub BarButtonItem122_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem122.ItemClick
        frmNFE_LocalizarChaveAcesso.ShowDialog()
    End Sub

    Private Sub BarButtonItem123_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem123.ItemClick
        ' stNFE is not touched by this and the other NFE list buttons, so flags left by the
        ' emitter or CFOP buttons stay as they were.
        frmNFeEmitidas.ShowDialog()
    End Sub

    Private Sub BarButtonItem124_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem124.ItemClick
        frmRepositorioNFE_Morto.ShowDialog()
    End Sub

    Private Sub BarButtonItem125_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem125.ItemClick
        frmNFE_transportelista.ShowDialog()
    End Sub

    Private Sub BarButtonItem222_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem222.ItemClick
        frmNFE_Painel.ShowDialog()
    End Sub

    Private Sub BarButtonItem223_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem223.ItemClick
        frmRepositorioNFE.ShowDialog()
    End Sub

    Private Sub BarButtonItem229_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem229.ItemClick
        frmNFE_Painel_Pendentes.ShowDialog()
    End Sub

    Private Sub BarButtonItem317_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem317.ItemClick
        ' Only selecionar is reset for the CFOP list; emissorloja and mostratodosemissores keep
        ' their last values.
        stNFE.selecionar = False
        frmNFE_cfop.ShowDialog()
    End Sub

    Private Sub BarButtonItem126_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem126.ItemClick
        frmLoteXML.ShowDialog()
    End Sub

    Private Sub BarButtonItem127_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem127.ItemClick
        frmContingenciaXML.ShowDialog()
    End Sub

    Private Sub BarButtonItem128_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem128.ItemClick
        frmSatEmitido.ShowDialog()
    End Sub

    Private Sub BarButtonItem129_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem129.ItemClick
        frmSPEDFiscal.ShowDialog()
    End Sub

    Private Sub BarButtonItem130_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem130.ItemClick
        frmSpedNotasEmitidas.ShowDialog()
    End Sub

    Private Sub BarButtonItem131_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem131.ItemClick
        frmMP_AtualizarEstoque.ShowDialog()
    End Sub

    Private Sub BarButtonItem132_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem132.ItemClick
        frmMP_Canal.ShowDialog()
    End Sub

    Private Sub BarButtonItem133_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem133.ItemClick
        frmMP_ComparacaoPrecos.ShowDialog()
    End Sub

    Private Sub BarButtonItem134_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem134.ItemClick
        frmMP_ComunicaProduto.ShowDialog()
    End Sub

    Private Sub cmdContaCanal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdContaCanal.ItemClick
        frmMP_ContaCanal.ShowDialog()
    End Sub

    Private Sub BarButtonItem135_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem135.ItemClick
        frmMP_EstoqueFulfillment.ShowDialog()
    End Sub

    Private Sub BarButtonItem136_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem136.ItemClick
        frmMP_FaixasFreteInterno.ShowDialog()
    End Sub

    Private Sub BarButtonItem137_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem137.ItemClick
        frmMPGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem138_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem138.ItemClick
        frmMPGenero.ShowDialog()
    End Sub

    Private Sub BarButtonItem139_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem139.ItemClick
        frmMP_ConsultaPedidos.ShowDialog()
    End Sub

    Private Sub BarButtonItem140_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem140.ItemClick
        frmMP_Estoque.ShowDialog()
    End Sub

    Private Sub BarButtonItem141_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem141.ItemClick
        frmMP_ProdutosAtrelamentoGeral.ShowDialog()
    End Sub

    Private Sub BarButtonItem142_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem142.ItemClick
        frmMP_PedidosRecusa.ShowDialog()
    End Sub

    Private Sub BarButtonItem143_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem143.ItemClick
        frmMP_ConsultaNotas.ShowDialog()
    End Sub

    Private Sub BarButtonItem144_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem144.ItemClick
        frmMP_Parametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem145_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem145.ItemClick
        frmMP_PickingParametros.ShowDialog()
    End Sub

    Private Sub BarButtonItem146_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem146.ItemClick
        frmMP_ListaPicking.ShowDialog()
    End Sub

    Private Sub BarButtonItem147_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem147.ItemClick
        frmMP_GraficoStatus.ShowDialog()
    End Sub

    Private Sub BarButtonItem148_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem148.ItemClick
        frmMP_PrecoPorCanal.ShowDialog()
    End Sub

    Private Sub BarButtonItem149_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem149.ItemClick
        frmMP_Produtos.ShowDialog()
    End Sub

    Private Sub BarButtonItem150_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem150.ItemClick
        frmMP_ComissoesFrete.ShowDialog()
    End Sub

    Private Sub BarButtonItem151_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem151.ItemClick
        frmMP_ResultadoDetalhado.ShowDialog()
    End Sub

    Private Sub BarButtonItem152_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem152.ItemClick
        frmMP_ResultadoCanal.ShowDialog()
    End Sub

    Private Sub BarButtonItem153_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem153.ItemClick
        frmLojasEstoqueMP.ShowDialog()
    End Sub

    Private Sub BarButtonItem154_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem154.ItemClick
        frmMP_GraficoVendas.ShowDialog()
    End Sub

    Private Sub BarButtonItem224_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem224.ItemClick
        frmMP_PedidosLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem235_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem235.ItemClick
        frmMP_RetiradasFull.ShowDialog()
    End Sub

    Private Sub BarButtonItem315_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem315.ItemClick
        frmMP_ComissoesFreteAtribuir.ShowDialog()
    End Sub

    Private Sub BarButtonItem155_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem155.ItemClick
        frmMP_AutoAtualizarEstoque.ShowDialog()
    End Sub

    Private Sub BarButtonItem156_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem156.ItemClick
        frmMP_AutoComunicacao.ShowDialog()
    End Sub

    Private Sub BarButtonItem157_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem157.ItemClick
        frmMP_ContaFull.ShowDialog()
    End Sub

    Private Sub BarButtonItem158_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem158.ItemClick
        frmMP_AutoTipoEntregaDeclaracao.ShowDialog()
    End Sub

    Private Sub BarButtonItem159_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem159.ItemClick
        frmMP_TransferenciasFull.ShowDialog()
    End Sub

    Private Sub BarButtonItem316_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem316.ItemClick
        frmConfiguraAutomatizacao.ShowDialog()
    End Sub

    Private Sub ribNapp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribNapp.ItemClick
        frmManutencaoNapp.ShowDialog()
    End Sub

    Private Sub BarButtonItem160_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem160.ItemClick
        frmCR_AgrupadoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem161_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem161.ItemClick
        frmCR_VendasCategoria.ShowDialog()
    End Sub

    Private Sub BarButtonItem162_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem162.ItemClick
        frmCR_LojasAno.ShowDialog()
    End Sub

    Private Sub BarButtonItem163_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem163.ItemClick
        frmCR_EvolucaoVendasEstoqueSemestral.ShowDialog()
    End Sub

    Private Sub BarButtonItem164_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem164.ItemClick
        frmCR_GiroRecebidoVendido.ShowDialog()
    End Sub

    Private Sub BarButtonItem165_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem165.ItemClick
        frmCR_VendasEstoque_Genero.ShowDialog()
    End Sub

    Private Sub BarButtonItem166_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem166.ItemClick
        frmCR_VendasEstoque_Loja.ShowDialog()
    End Sub

    Private Sub BarButtonItem167_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem167.ItemClick
        frmCR_VendasEstoque_Grupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem168_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem168.ItemClick
        frmCR_VendasEstoque_Marca.ShowDialog()
    End Sub

    Private Sub BarButtonItem169_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem169.ItemClick
        frmCR_HorarioPico.ShowDialog()
    End Sub

    Private Sub BarButtonItem170_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem170.ItemClick
        frmCR_MelhoresMarcas.ShowDialog()
    End Sub

    Private Sub BarButtonItem171_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem171.ItemClick
        frmCR_MelhoresModelos.ShowDialog()
    End Sub

    Private Sub BarButtonItem172_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem172.ItemClick
        frmCR_ModeloCorGeral.ShowDialog()
    End Sub

    Private Sub BarButtonItem173_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem173.ItemClick
        frmCR_AgrupadoGrupoVendedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem174_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem174.ItemClick
        frmCR_VendasDetalhadas.ShowDialog()
    End Sub

    Private Sub BarButtonItem175_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem175.ItemClick
        frmCR_VendasDiariasVendedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem176_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem176.ItemClick
        frmCR_VendasModelo.ShowDialog()
    End Sub

    Private Sub BarButtonItem177_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem177.ItemClick
        frmCR_VendasDia.ShowDialog()
    End Sub

    Private Sub BarButtonItem178_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem178.ItemClick
        frmCR_VendasLojaAno.ShowDialog()
    End Sub

    Private Sub BarButtonItem179_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem179.ItemClick
        frmCR_VendasUltimasModelo.ShowDialog()
    End Sub

    Private Sub BarButtonItem236_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem236.ItemClick
        frmCR_AgrupadoVendedor.ShowDialog()
    End Sub

    Private Sub BarButtonItem180_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem180.ItemClick
        frmCR_Estoque.ShowDialog()
    End Sub

    Private Sub BarButtonItem181_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem181.ItemClick
        ' Opens without setting wn_auxvarint, unlike the frmCR_EstoqueEstatisticasGrupo buttons.
        frmCR_EstoqueEstatisticas.ShowDialog()
    End Sub

    Private Sub BarButtonItem182_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem182.ItemClick
        ' wn_auxvarint is one shared integer: 2 here, 3 for BarButtonItem225 and 4 for
        ' BarButtonItem226 all open the same statistics form, so it is set on every click.
        wn_auxvarint = 2
        frmCR_EstoqueEstatisticasGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem183_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem183.ItemClick
        frmCR_EstoqueDetalhadoLojaMarcaTamanho.ShowDialog()
    End Sub

    Private Sub BarButtonItem184_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem184.ItemClick
        frmCR_EstoqueDetalhado.ShowDialog()
    End Sub

    Private Sub BarButtonItem185_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem185.ItemClick
        frmCR_EstoqueMovimentacaoMarca.ShowDialog()
    End Sub

    Private Sub BarButtonItem186_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem186.ItemClick
        frmCR_EstoqueVendasCascata.ShowDialog()
    End Sub

    Private Sub BarButtonItem187_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem187.ItemClick
        frmCR_EstoquePassadoTeorico.ShowDialog()
    End Sub

    Private Sub BarButtonItem188_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem188.ItemClick
        frmCR_EstoqueNumeracao.ShowDialog()
    End Sub

    Private Sub BarButtonItem225_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem225.ItemClick
        ' Value 3 of the three frmCR_EstoqueEstatisticasGrupo entries.
        wn_auxvarint = 3
        frmCR_EstoqueEstatisticasGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem226_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem226.ItemClick
        ' Value 4 of the three frmCR_EstoqueEstatisticasGrupo entries.
        wn_auxvarint = 4
        frmCR_EstoqueEstatisticasGrupo.ShowDialog()
    End Sub

    Private Sub BarButtonItem237_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem237.ItemClick
        frmCR_EstoquePassadoModelo.ShowDialog()
    End Sub

    Private Sub BarButtonItem318_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem318.ItemClick
        frmCR_EstoqueVendas.ShowDialog()
    End Sub

    Private Sub BarButtonItem189_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem189.ItemClick
        frmCR_CompraDetalhadaLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem190_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem190.ItemClick
        frmCR_ComprasCategoria.ShowDialog()
    End Sub

    Private Sub BarButtonItem191_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem191.ItemClick
        frmCR_ComprasCotas.ShowDialog()
    End Sub

    Private Sub BarButtonItem192_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem192.ItemClick
        frmCR_Compras.ShowDialog()
    End Sub

    Private Sub BarButtonItem193_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem193.ItemClick
        frmCR_EstoqueVendaPedido.ShowDialog()
    End Sub

    Private Sub BarButtonItem194_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem194.ItemClick
        frmCR_ComprasGrafico.ShowDialog()
    End Sub

    Private Sub BarButtonItem195_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem195.ItemClick
        frmCR_PosicaoPedidoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem196_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem196.ItemClick
        frmCR_PrevisaoRecebimento_Detalhado_Modelo.ShowDialog()
    End Sub

    Private Sub BarButtonItem197_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem197.ItemClick
        frmCR_RecebimentoAgrupadoDia.ShowDialog()
    End Sub

    Private Sub BarButtonItem198_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem198.ItemClick
        frmCR_Recebimento_Agrupado.ShowDialog()
    End Sub

    Private Sub BarButtonItem199_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem199.ItemClick
        frmCR_Recebimento_Detalhado_Modelo.ShowDialog()
    End Sub

    Private Sub BarButtonItem319_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem319.ItemClick
        frmCR_Compras_Detalhado.ShowDialog()
    End Sub

    Private Sub BarButtonItem320_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem320.ItemClick
        frmCR_Recebimento_Detalhado.ShowDialog()
    End Sub

    Private Sub BarButtonItem200_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem200.ItemClick
        frmFuncAniversario.ShowDialog()
    End Sub

    Private Sub BarButtonItem201_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem201.ItemClick
        frmCadastroFuncionarios.ShowDialog()
    End Sub

    Private Sub BarButtonItem202_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem202.ItemClick
        ' The functions list whose tbFuncao and GridView1 frmFuncFuncoesManutencao reads and
        ' updates.
        frmFuncFuncoes.ShowDialog()
    End Sub

    Private Sub BarButtonItem203_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem203.ItemClick
        frmFuncHorario.ShowDialog()
    End Sub

    Private Sub BarButtonItem204_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem204.ItemClick
        frmFuncListagemGeral.ShowDialog()
    End Sub

    Private Sub BarButtonItem205_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem205.ItemClick
        frmConsultaHoraExtra.ShowDialog()
    End Sub

    Private Sub BarButtonItem206_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem206.ItemClick
        frmFolhaImpressaoLoja.ShowDialog()
    End Sub

    Private Sub BarButtonItem207_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem207.ItemClick
        frmLancarHoraExtra.ShowDialog()
    End Sub

    Private Sub BarButtonItem208_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem208.ItemClick
        frmFolhaVerRecibosLiberados.ShowDialog()
    End Sub

    Private Sub BarButtonItem209_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem209.ItemClick
        frmCadastroPD.ShowDialog()
    End Sub

    Private Sub BarButtonItem321_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem321.ItemClick
        ' Opens the func_pd list with a period from the first day of the month to today and a
        ' detail link.
        frmGraficoDespesasFuncionarios.ShowDialog()
    End Sub

    ' The marketplace attributes that the parameters name (captions set at login): the generic register of mp_atrib01-08; code 1, the empty attribute, stays.
    Private Sub ribatrib_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ribatrib01.ItemClick, ribatrib02.ItemClick, ribatrib03.ItemClick, ribatrib04.ItemClick, ribatrib05.ItemClick, ribatrib06.ItemClick, ribatrib07.ItemClick, ribatrib08.ItemClick
        ' IndexOf is 0-based, so adding 1 gives 1 to 8: ribatrib05 gives 5 and the table
        ' mp_atrib05. The "mp_atrib0" prefix holds only for 1 to 9, and an item missing from the
        ' array would give 0 and mp_atrib00.
        Dim wn_atrib As Integer = Array.IndexOf({ribatrib01, ribatrib02, ribatrib03, ribatrib04, ribatrib05, ribatrib06, ribatrib07, ribatrib08}, e.Item) + 1
        ' Twelve arguments here, against ten for the model and customer tables and nine for
        ' vendedor_grupo.
        chamar_cadastro_padrao("mp_atrib0" & wn_atrib, "codigo", "descricao", "descricao", "", e.Item.Caption, 100, False, False, False, False, True)
    End Sub

    ' The sellers' register (Novo Vendedor, Atribuir Grupo...), which the sale and employee screens open only to pick one.
    Private Sub BarButtonItem327_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem327.ItemClick
        ' stFuncionario is shared, and it also carries the employee whose vouchers
        ' frmFuncConsultaValeMercadoria lists, so the flag is reset on every open.
        stFuncionario.so_selecionar = False
        frmVendedores.ShowDialog()
    End Sub

    ' The seller groups that Atribuir Grupo and the group reports list: the generic register of vendedor_grupo.
    Private Sub BarButtonItem328_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem328.ItemClick
        ' Only nine arguments, with 20 as the number argument where the other registers pass 100,
        ' 50 or 5.
        chamar_cadastro_padrao("vendedor_grupo", "codigo", "descricao", "descricao", "", e.Item.Caption, 20, False, False)
    End Sub

End Class
