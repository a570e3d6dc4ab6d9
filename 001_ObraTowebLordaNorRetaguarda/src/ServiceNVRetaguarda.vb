Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceNVRetaguardaSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each field in this block holds a System.Threading.SendOrPostCallback, a delegate that
    ''' takes one Object state argument and is invoked through SynchronizationContext.Post or
    ''' Send. Visual Basic initializes every one of these fields to Nothing. Nothing in the
    ''' language links a field to anything else, so the pairing with the matching public event
    ''' below is by name only.
    ''' </summary>
    Private dsCR_EstoquePassadoTeoricoPadraoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is a separate field from dsCR_EstoquePassadoTeoricoPadraoOperationCompleted above
    ''' and pairs with its own event. One name being a prefix of the other does not make them
    ''' interchangeable.
    ''' </summary>
    Private dsCR_EstoquePassadoTeoricoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each instance of ServiceNVRetaguarda gets its own copy of this field, so a callback stored
    ''' on one proxy is never seen by another proxy. The class is Partial, which means this Private
    ''' field can be read and assigned from any part of ServiceNVRetaguarda but not from outside it.
    ''' The field holds a callback, while dsCR_compras_e_cotasCompleted holds subscribers. Assigning
    ''' to the field does not subscribe anything to the event.
    ''' </summary>
    Private dsCR_compras_e_cotasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the one on the next line share every word up to "receber". Only the full name
    ''' before OperationCompleted ties a field to its event, and for this one that event is
    ''' dsCR_estoque_por_marca_atualizar_receberCompleted.
    ''' </summary>
    Private dsCR_estoque_por_marca_atualizar_receberOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs by name with dsCR_estoque_por_marca_atualizar_receber_variaslojasCompleted. A similar
    ''' field further down, dsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted,
    ''' has "vendas" where this one has "receber". A search on the _variaslojas suffix alone
    ''' therefore finds both.
    ''' </summary>
    Private dsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is distinct from dsCR_Estoque_Geral_CompletoOperationCompleted further down.
    ''' Each pairs with its own Completed event, so neither can stand in for the other.
    ''' </summary>
    Private dsCR_Estoque_Geral_CompletoNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name mixes capitalised segments with the lower-case style of the fields above it. Visual
    ''' Basic ignores case in identifiers, so the mix has no effect on pairing with
    ''' dsCR_Estoque_Movimentacao_MarcaCompleted.
    ''' </summary>
    Private dsCR_Estoque_Movimentacao_MarcaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The repeated word in dsDefeito_defeito_filtros is part of the identifier and recurs in
    ''' dsDefeito_defeito_filtrosCompleted and its handler type. Collapsing it on one side only
    ''' would leave the field and the event with different names.
    ''' </summary>
    Private dsDefeito_defeito_filtrosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The repeated "estoque" also belongs to the identifier. This field is separate from
    ''' consultar_estoque_transferenciasOperationCompleted further down, which ends in the plural
    ''' form and pairs with its own event.
    ''' </summary>
    Private dsEstoque_estoque_transferenciaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the two that follow, the "2" and "3" variants, are three independent
    ''' fields with three independent events. The suffix digit is part of the name and must
    ''' match its event exactly.
    ''' </summary>
    Private dsEstoque_exportar_estoqueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsEstoque_exportar_estoque2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsEstoque_exportar_estoque3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field extends this name with _pelo_modelo. This one pairs only with
    ''' dsEstoque_consulta_recebimentosCompleted, and the longer name has its own event.
    ''' </summary>
    Private dsEstoque_consulta_recebimentosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsEstoque_consulta_recebimentos_pelo_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Further down, dsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted extends this name.
    ''' The two are independent fields, and a rename done by prefix match would touch both.
    ''' </summary>
    Private dsFinanceiro_previsao_pedidosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "sped" appears here in lower case and in dsNFE_NotasEmitidasSpedOperationCompleted with a
    ''' capital S. These are unrelated fields with unrelated events, and case plays no part in
    ''' telling them apart.
    ''' </summary>
    Private dsFinanceiro_carregar_spedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three fields begin with dsComissoesPremios: this one, the Loja variant and the Evolucao
    ''' variant. dsComissaoProdutoSelnerenOperationCompleted further down starts with the singular
    ''' "Comissao" and is not part of this group.
    ''' </summary>
    Private dsComissoesPremiosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsVendaVistaPrazoCompleted, whose handler type is
    ''' dsVendaVistaPrazoCompletedEventHandler. A SendOrPostCallback accepts any Sub with a single
    ''' Object parameter, so code stored here has to cast that state argument itself.
    ''' </summary>
    Private dsVendaVistaPrazoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field differs from dsVendaVistaPrazoOperationCompleted only by the _LojaEstacao
    ''' suffix, yet it pairs with its own event.
    ''' </summary>
    Private dsVendaVistaPrazo_LojaEstacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsComissoesPremiosLojaCompleted. It shares its stem with
    ''' dsComissoesPremiosOperationCompleted and differs from it only by the Loja tail.
    ''' </summary>
    Private dsComissoesPremiosLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsComissoesPremiosEvolucaoCompleted. The Evolucao tail is what separates it from
    ''' the two other dsComissoesPremios fields.
    ''' </summary>
    Private dsComissoesPremiosEvolucaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsFinanceiro_acompanhamento_dravevexOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field carries a dsFinanceiro_ prefix even though its name contains "conciliacao". It is
    ''' independent of the frmConciliacao_ fields further down, which have their own events.
    ''' </summary>
    Private dsFinanceiro_consulta_conciliacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the longer sibling of dsFinanceiro_previsao_pedidosOperationCompleted, and the
    ''' _mes_saldo tail keeps the two apart. It pairs with
    ''' dsFinanceiro_previsao_pedidos_mes_saldoCompleted.
    ''' </summary>
    Private dsFinanceiro_previsao_pedidos_mes_saldoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field adds _pedcompra to this name. dsNFE_fornecedor_partenomeOperationCompleted
    ''' further down also ends in fornecedor_partenome but starts with a different prefix. Each of
    ''' the three has its own event.
    ''' </summary>
    Private dsFornecedor_fornecedor_partenomeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsFornecedor_fornecedor_partenome_pedcompraCompleted. Removing the _pedcompra
    ''' tail would make its name collide with the field above.
    ''' </summary>
    Private dsFornecedor_fornecedor_partenome_pedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsFornecedor_fornecedor_resumoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsFornecedor_fornecedor_indefinidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is separate from frmMP_CarregarLinksFotoPedidoOperationCompleted, even though
    ''' both names contain the words for photo and order. Its event is
    ''' dsImpPedidoCompra_pedido_item_fotoCompleted.
    ''' </summary>
    Private dsImpPedidoCompra_pedido_item_fotoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' dsInventario_modelos_com_estoque_marcaOperationCompleted extends this name with _marca. Each
    ''' pairs with its own event, so a shared prefix does not make them interchangeable.
    ''' </summary>
    Private dsInventario_modelos_com_estoqueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field adds _produtos to this name. This one pairs only with
    ''' dsInventario_sortidoCompleted.
    ''' </summary>
    Private dsInventario_sortidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsInventario_sortido_produtosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the _marca variant of dsInventario_modelos_com_estoqueOperationCompleted, and it
    ''' pairs with dsInventario_modelos_com_estoque_marcaCompleted.
    ''' </summary>
    Private dsInventario_modelos_com_estoque_marcaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next differ only in the last word, principal versus opcao. The
    ''' frmControleAcessoPrincipal_salvar and frmControleAcessoOpcao_salvar fields further down
    ''' follow a similar split but carry a different prefix and different events.
    ''' </summary>
    Private dsLogin_usuario_acesso_configurar_principalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsLogin_usuario_acesso_configurar_opcaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three fields start with dsPagar_consulta_cnota_ (codigo, filtros and pedcompra).
    ''' dsPagar_consulta_pedcompraOperationCompleted, a few lines down, has no "cnota" and is a
    ''' fourth, separate field.
    ''' </summary>
    Private dsPagar_consulta_cnota_codigoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_consulta_cnota_filtrosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name and dsPagar_consulta_pedcompraOperationCompleted on the next field line both end
    ''' in "pedcompra". The "cnota" segment is the only difference, and each pairs with its own
    ''' event.
    ''' </summary>
    Private dsPagar_consulta_cnota_pedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsPagar_consulta_pedcompraCompleted. Its name lacks the cnota segment that the
    ''' three fields above it share.
    ''' </summary>
    Private dsPagar_consulta_pedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_verifica_titulos_pagosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_grafico_lojasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted further down is this
    ''' name plus _fornecedor. The two are independent fields with independent events.
    ''' </summary>
    Private dsPagar_despesas_acumuladas_centro_variosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This frm-prefixed field sits among dsPagar_ fields. Its position carries no meaning, because
    ''' none of these fields has an initializer and declaration order therefore changes nothing at
    ''' run time.
    ''' </summary>
    Private frmContaCorrente_LancarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Several fields in this block share the dsPagar_ prefix but differ in the tail of the
    ''' name. Only the full name identifies which event a field belongs with.
    ''' </summary>
    Private dsPagar_consulta_titulo_aberto_pagoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the _fornecedor extension of
    ''' dsPagar_despesas_acumuladas_centro_variosOperationCompleted, and it pairs with
    ''' dsPagar_despesas_acumuladas_centro_varios_fornecedorCompleted.
    ''' </summary>
    Private dsPagar_despesas_acumuladas_centro_varios_fornecedorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share the dsPagar_XML stem. CentroCusto here and
    ''' IncluirCNPJFornecedor there decide which event each belongs with.
    ''' </summary>
    Private dsPagar_XMLCentroCustoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_XMLIncluirCNPJFornecedorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsPagar_DuplicidadeNFCompleted. It is unrelated to
    ''' frmAtribuirEAN_VerificarDuplicidadeOperationCompleted, which has its own event.
    ''' </summary>
    Private dsPagar_DuplicidadeNFOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_visao_anualOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsPagar_extrato_cc_subgrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Transferir tail keeps this field apart from frmContaCorrente_LancarOperationCompleted.
    ''' It is also distinct from transferir_caixaOperationCompleted further down, which has no frm
    ''' prefix.
    ''' </summary>
    Private frmContaCorrente_TransferirOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmNotasDuplicarAnoOperationCompleted further down ends with the same DuplicarAno. The
    ''' prefixes differ, and so do the events.
    ''' </summary>
    Private frmProvisoesDuplicarAnoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmNotasLancar_SalvarOperationCompleted has the same Lancar_Salvar tail under a different
    ''' prefix. This field pairs only with frmProvisoesLancar_SalvarCompleted.
    ''' </summary>
    Private frmProvisoesLancar_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Six fields begin with dsProduto_modelo. This one carries no suffix and pairs with
    ''' dsProduto_modeloCompleted. The _codigo, _codmarca, _codpedcompra, _fornecedor and
    ''' _partedescricao variants each pair with their own event.
    ''' </summary>
    Private dsProduto_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_modelo_codigoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_modelo_codmarcaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsProduto_modelo_codpedcompraCompleted.
    ''' dsProduto_modelo_cor_codpedcompraOperationCompleted further down inserts _cor_ into the
    ''' middle of this name and is a separate field.
    ''' </summary>
    Private dsProduto_modelo_codpedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_modelo_fornecedorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_modelo_partedescricaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_categoriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsProduto_gradeauxOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name ends in codmodelo, as does dsProduto_produto_codmodeloOperationCompleted. The
    ''' middle segments differ, and each pairs with its own event.
    ''' </summary>
    Private dsProduto_modelo_cor_aux_codmodeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsProduto_atribuir_codbarrasCompleted. It is separate from
    ''' frmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted, even though the two names share
    ''' the words for assign and bar code.
    ''' </summary>
    Private dsProduto_atribuir_codbarrasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is the _cor_ variant of dsProduto_modelo_codpedcompraOperationCompleted. Deleting
    ''' the _cor_ segment would make it clash with that field's name.
    ''' </summary>
    Private dsProduto_modelo_cor_codpedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsProduto_produto_codmodeloCompleted. The repeated "produto" is part of the
    ''' identifier and must appear in the event name too.
    ''' </summary>
    Private dsProduto_produto_codmodeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field with the same dsProduto_produto_ stem is the one above. This one is told
    ''' apart by its _em_pedido_aberto tail.
    ''' </summary>
    Private dsProduto_produto_em_pedido_abertoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsSacolas_PainelOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share the repeated dsTransferencia_transferencia_ stem and differ
    ''' after it, incluir_varias versus modelo.
    ''' </summary>
    Private dsTransferencia_transferencia_incluir_variasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsTransferencia_transferencia_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field inserts "vendedor" into this name. Both end in mes_ano, and each pairs with
    ''' its own event.
    ''' </summary>
    Private dsVenda_metas_loja_mes_anoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsVenda_metas_vendedor_loja_mes_anoCompleted. The frmMetasVendedores_Salvar field
    ''' further down is a separate field with a separate event.
    ''' </summary>
    Private dsVenda_metas_vendedor_loja_mes_anoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name ends in "Servidor" with a capital S, and
    ''' deletar_tabelas_servidorOperationCompleted on the next line ends in lower case. Visual Basic
    ''' treats the two spellings alike, so the case difference has no effect on either pairing.
    ''' </summary>
    Private carregar_tabelas_ServidorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with deletar_tabelas_servidorCompleted. Writing "Servidor" here with a capital S would
    ''' still refer to the same field.
    ''' </summary>
    Private deletar_tabelas_servidorOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' First of the nfeConsulta_ fields. The others end in satemitido, satFinanceiro, satProdutos,
    ''' satemitido_semvenda, impostos_total, chaves_acesso and repositorioNFE, and each pairs with
    ''' its own Completed event.
    ''' </summary>
    Private nfeConsulta_notasrecebidasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and nfeConsulta_satemitido_semvendaOperationCompleted further down are
    ''' separate fields. The shorter name is a prefix of the longer one but pairs only with
    ''' nfeConsulta_satemitidoCompleted.
    ''' </summary>
    Private nfeConsulta_satemitidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' satFinanceiro and satProdutos on the next line share "sat" with nfeConsulta_satemitido. A
    ''' search on nfeConsulta_sat therefore returns four separate fields.
    ''' </summary>
    Private nfeConsulta_satFinanceiroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private nfeConsulta_satProdutosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The dsNFE_ prefix sits in the middle of a run of nfeConsulta_ fields. The prefix is part of
    ''' the name, and the event is dsNFE_NotasEmitidasSpedCompleted.
    ''' </summary>
    Private dsNFE_NotasEmitidasSpedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with nfeConsulta_satemitido_semvendaCompleted. Removing _semvenda would duplicate the
    ''' name of nfeConsulta_satemitidoOperationCompleted, and a duplicate field declaration does not
    ''' compile.
    ''' </summary>
    Private nfeConsulta_satemitido_semvendaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private nfeConsulta_impostos_totalOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is separate from dsNFE_carreganotaOperationCompleted further down. Both begin
    ''' dsNFE_carrega, but only this one continues with _cor_tamanho_produto.
    ''' </summary>
    Private dsNFE_carrega_cor_tamanho_produtoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private nfeConsulta_chaves_acessoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' nfeEntradasRecebimento and nfeMarcasItens on the next line drop the Consulta_ segment used
    ''' by their neighbours. Their events drop it too.
    ''' </summary>
    Private nfeEntradasRecebimentoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private nfeMarcasItensOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The capitalised NFE at the end of this name is matched by
    ''' nfeConsulta_repositorioNFECompleted. Because case is ignored, writing it in lower case would
    ''' not change which event it names.
    ''' </summary>
    Private nfeConsulta_repositorioNFEOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Grupo" is contained in "Subgrupo", so a search for GrupoManutencao_UI finds both this field
    ''' and frmCP_GrupoManutencao_UIOperationCompleted further down. Each pairs with its own event.
    ''' </summary>
    Private frmCP_SubgrupoManutencao_UIOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This shares Lancar_Salvar with frmProvisoesLancar_SalvarOperationCompleted.
    ''' frmNotasClonarLancamentoOperationCompleted further down is another frmNotas field, with a
    ''' separate event.
    ''' </summary>
    Private frmNotasLancar_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmCP_CentroCustoManutencao_UINovoOperationCompleted further down also starts with
    ''' frmCP_CentroCusto. This one continues with Rateio_Salvar and pairs with
    ''' frmCP_CentroCustoRateio_SalvarCompleted.
    ''' </summary>
    Private frmCP_CentroCustoRateio_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmCP_TituloEditarCompleted. The two frmCP_TituloAlterar... fields after it share
    ''' the frmCP_Titulo stem but are separate.
    ''' </summary>
    Private frmCP_TituloEditarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted further down has the same
    ''' frmCP_TituloAlterar opening and the same Marcados ending. Only the middle word tells them
    ''' apart.
    ''' </summary>
    Private frmCP_TituloAlterarLocalMarcadosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plural "Pagos" here differs from the "Pagar" in
    ''' frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted above. The two are separate fields
    ''' with separate events.
    ''' </summary>
    Private frmTitulo_Pagos_EstornoMultiploOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmNotas_AcertoNCMOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next differ in a single word, Notas versus Titulos. The rest of the name,
    ''' _Alterar_StatusConferencia_Multiplo, is identical, so each event must repeat its own first
    ''' segment.
    ''' </summary>
    Private frmNotas_Alterar_StatusConferencia_MultiploOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmTitulos_Alterar_StatusConferencia_MultiploCompleted. The plural "Titulos" here
    ''' differs from the singular "Titulo" in frmTitulo_Pagar_Multiplo_ConfirmaOperationCompleted.
    ''' </summary>
    Private frmTitulos_Alterar_StatusConferencia_MultiploOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field has no form- or dataset-style prefix, unlike most of its neighbours. Its
    ''' event is status_pagar_genericoCompleted, and the name is matched exactly, including
    ''' case-independent spelling.
    ''' </summary>
    Private status_pagar_genericoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmNotasDuplicarAnoCompleted. It shares its DuplicarAno tail with
    ''' frmProvisoesDuplicarAnoOperationCompleted.
    ''' </summary>
    Private frmNotasDuplicarAnoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmCP_TituloAlterarCCPrevistaMarcadosCompleted. The upper-case letters of
    ''' CCPrevista carry no meaning for lookup.
    ''' </summary>
    Private frmCP_TituloAlterarCCPrevistaMarcadosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Novo suffix follows UI directly, with no underscore, and the event
    ''' frmCP_CentroCustoManutencao_UINovoCompleted repeats it the same way.
    ''' </summary>
    Private frmCP_CentroCustoManutencao_UINovoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the shorter of the two GrupoManutencao_UI names. The other one,
    ''' frmCP_SubgrupoManutencao_UIOperationCompleted, sits further up.
    ''' </summary>
    Private frmCP_GrupoManutencao_UIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmNotasClonarLancamentoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmAlterarCor_Confirma and frmAlterarCusto_Confirma on the next line share frmAlterar and
    ''' _Confirma. Further down, frmAlteraUltimoRecebimento_Confirma and
    ''' frmAlteraPrecoAtacado_Confirma use "Altera" without the r, and their events match that
    ''' shorter form.
    ''' </summary>
    Private frmAlterarCor_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAlterarCusto_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmAtribuirCodBarrasManutencao_ConfirmaCompleted. Its Manutencao segment is
    ''' absent from the sibling frmAtribuir fields (SKU, CodProprio, EAN).
    ''' </summary>
    Private frmAtribuirCodBarrasManutencao_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and frmAtribuirCodProprio_ConfirmaOperationCompleted on the next line follow the
    ''' same frmAtribuir…_Confirma pattern and differ only in the middle word.
    ''' </summary>
    Private frmAtribuirSKU_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAtribuirCodProprio_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConsultaPreco_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmModelos_CarregaRelatorioFaltasNovoOperationCompleted further down also starts with
    ''' frmModelos_Carrega. This one ends at Basico.
    ''' </summary>
    Private frmModelos_CarregaBasicoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmModelos_ativa_inativa_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field appends "cor" to this name with no separator. The two stay separate, each
    ''' with its own event.
    ''' </summary>
    Private frmModelos_excluir_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmModelos_excluir_modelocorCompleted. Splitting "modelocor" with an underscore
    ''' on only one side would break the name match.
    ''' </summary>
    Private frmModelos_excluir_modelocorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmModelos_excluir_tamanhoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmProduto_SalvarOperationCompleted pairs only with frmProduto_SalvarCompleted.
    ''' </summary>
    Private frmProduto_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmAlterarPontos_ConfirmaCompleted. It is separate from the frmPontos_ fields
    ''' further down, whose names begin with Pontos rather than Alterar.
    ''' </summary>
    Private frmAlterarPontos_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Altera" here has no trailing r, unlike frmAlterarCor. The event
    ''' frmAlteraUltimoRecebimento_ConfirmaCompleted uses the same shorter form.
    ''' </summary>
    Private frmAlteraUltimoRecebimento_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmAtribuirEAN_VerificarDuplicidadeOperationCompleted further down shares the
    ''' frmAtribuirEAN_ opening. This one ends in _Confirma, and each has its own event.
    ''' </summary>
    Private frmAtribuirEAN_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmPrecoPorLojaGeral_SalvarOperationCompleted further down inserts "Geral" before _Salvar.
    ''' The two are separate.
    ''' </summary>
    Private frmPrecoPorLoja_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Novo tail is part of the name and recurs in
    ''' frmModelos_CarregaRelatorioFaltasNovoCompleted.
    ''' </summary>
    Private frmModelos_CarregaRelatorioFaltasNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAtribuirEAN_VerificarDuplicidadeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Another "Altera"-without-r name. It pairs with frmAlteraPrecoAtacado_ConfirmaCompleted.
    ''' </summary>
    Private frmAlteraPrecoAtacado_ConfirmaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the Geral variant of frmPrecoPorLoja_SalvarOperationCompleted, and it pairs with
    ''' frmPrecoPorLojaGeral_SalvarCompleted.
    ''' </summary>
    Private frmPrecoPorLojaGeral_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmPontos_ fields are this one, frmPontos_resgatar and frmPontos_produtos_limpar_marca.
    ''' Each pairs with its own event.
    ''' </summary>
    Private frmPontos_carregar_pontosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPontos_resgatarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Four fields start with frmValeTroca_: filtrar, cadastrar, alterastatus and VerPedido. The
    ''' upper-case VerPedido and the lower-case others pair in the same way, since case is ignored.
    ''' </summary>
    Private frmValeTroca_filtrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmValeTroca_cadastrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmValeTroca_alterastatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmValePresente_cadastrar shares "_cadastrar" with frmValeTroca_cadastrar. The first segment
    ''' differs, and so do the events.
    ''' </summary>
    Private frmValePresente_cadastrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmValePresente_lancamentoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmPontos_produtos_limpar_marcaCompleted. It is the only frmPontos_ field with
    ''' more than one word after the prefix.
    ''' </summary>
    Private frmPontos_produtos_limpar_marcaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field sits after the frmValePresente_ fields but belongs to the frmValeTroca_ group by
    ''' name. Declaration order does not group it, only the name does.
    ''' </summary>
    Private frmValeTroca_VerPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with recebimento_pedidoCompleted. It is separate from
    ''' estorno_recebimento_sem_pedidoOperationCompleted further down, which contains both words
    ''' with others between them.
    ''' </summary>
    Private recebimento_pedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Transfencias" in this name and the next is matched by the events
    ''' frmTransfencias_efetivar_saida_provisorioCompleted and
    ''' frmTransfencias_efetivar_entrada_provisorioCompleted. Keep field and event spelled
    ''' identically when touching either.
    ''' </summary>
    Private frmTransfencias_efetivar_saida_provisorioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmTransfencias_efetivar_entrada_provisorioOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Unlike its neighbours, this name spells "Transferencia" in full. Its event
    ''' frmTransferencia_Estoque_Origem_DestinoCompleted uses the same full spelling.
    ''' </summary>
    Private frmTransferencia_Estoque_Origem_DestinoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This uses the singular "Transfencia", matched by frmTransfenciaIncluir_EfetivarCompleted.
    ''' frmDefeitoIncluir_EfetivarOperationCompleted further down shares the Incluir_Efetivar tail
    ''' and is a separate field.
    ''' </summary>
    Private frmTransfenciaIncluir_EfetivarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted further down inserts "Multiplo"
    ''' before _Salvar. The two are distinct, and both keep the "Transfencia" spelling.
    ''' </summary>
    Private frmTransfenciaEstoqueLojas_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name is spelled "TransferenciaAuto", while the matching Gerar field below is spelled
    ''' "TransferecnaiAuto". A search on either spelling finds only one of the pair.
    ''' </summary>
    Private frmTransferenciaAuto_ExcluirOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Transferecnai" is shared with the event
    ''' frmTransferecnaiAuto_GerarCompleted. A field spelled any other way would not pair with
    ''' that event by name.
    ''' </summary>
    Private frmTransferecnaiAuto_GerarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmTransferencia_Bloqueio_LojaCompleted, which uses the full "Transferencia"
    ''' spelling.
    ''' </summary>
    Private frmTransferencia_Bloqueio_LojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the Multiplo variant of frmTransfenciaEstoqueLojas_SalvarOperationCompleted and
    ''' pairs with frmTransfenciaEstoqueLojasMultiplo_SalvarCompleted.
    ''' </summary>
    Private frmTransfenciaEstoqueLojasMultiplo_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Transferencia" and "Transferida" both appear in this name. The event
    ''' frmTransferenciaQuantidadeTransferidaCompleted repeats both as written.
    ''' </summary>
    Private frmTransferenciaQuantidadeTransferidaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMetasComprasLojas_SalvarOperationCompleted and
    ''' frmMetasVendedores_SalvarOperationCompleted, both further down, follow the same
    ''' frmMetas…_Salvar pattern. Each is a separate field.
    ''' </summary>
    Private frmMetasLojas_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendaMovimentoManutencao_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendaMovimentoManutencao_UOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmVendaMovimentoStatus_U and frmVendaPagtoStatus_U on the next line share Status_U and
    ''' differ in the middle segment.
    ''' </summary>
    Private frmVendaMovimentoStatus_UOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendaPagtoStatus_UOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The GravaI and GravaU tails of this field and the next have no underscore before the final
    ''' letter, unlike the _I and _U tails of the frmVendaMovimentoManutencao fields above.
    ''' </summary>
    Private frmVendedoresManutencao_GravaIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendedoresManutencao_GravaUOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmVendedoresStatus_UCompleted. frmVendedoresGrupoAtualizaOperationCompleted
    ''' further down is another frmVendedores field, with a separate event.
    ''' </summary>
    Private frmVendedoresStatus_UOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The doubled "frmfrm" prefix is part of the identifier and is repeated in
    ''' frmfrmAutorizacaoDesconto_AprovacaoCompleted. Shortening one without the other breaks
    ''' the name pairing.
    ''' </summary>
    Private frmfrmAutorizacaoDesconto_AprovacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Both frmDesconto_ fields are independent of
    ''' frmfrmAutorizacaoDesconto_AprovacaoOperationCompleted just above, whose name also contains
    ''' "Desconto".
    ''' </summary>
    Private frmDesconto_verifica_solicitacao_cadastradaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmDesconto_valida_codigoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMetasVendedores_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field, frmVendaPagtoParcelas_GravaLoja and frmVendaPagtoParcelasLoja_Excluir all
    ''' contain Parcelas and Loja. Only the exact order of words and underscores decides which event
    ''' each one names.
    ''' </summary>
    Private frmVendaPagtoParcelas_GravaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmVendaPagtoConciliaConta_GravaCompleted. "Concilia" here is separate from the
    ''' Conciliacao fields elsewhere.
    ''' </summary>
    Private frmVendaPagtoConciliaConta_GravaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is the GravaLoja form of frmVendaPagtoParcelas_GravaOperationCompleted. It is
    ''' also unlike frmVendaPagtoParcelasLoja_ExcluirOperationCompleted, where "Loja" comes before
    ''' the underscore.
    ''' </summary>
    Private frmVendaPagtoParcelas_GravaLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The GravaINovo and GravaUNovo tails of this field and the next join three parts with no
    ''' separators. The events frmVendaPagtoManutencao_GravaINovoCompleted and
    ''' frmVendaPagtoManutencao_GravaUNovoCompleted repeat them exactly.
    ''' </summary>
    Private frmVendaPagtoManutencao_GravaINovoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendaPagtoManutencao_GravaUNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVendedoresGrupoAtualizaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmVendaPagtoParcelasLoja_ExcluirCompleted. Moving the underscore to give
    ''' Parcelas_Loja would produce a name that matches no event.
    ''' </summary>
    Private frmVendaPagtoParcelasLoja_ExcluirOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsVendasNappOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three fields start with dsCadastros_loja_resumo_, ending in todas, ativas and
    ''' ativasretaguarda. "ativas" is a prefix of "ativasretaguarda", so a prefix search on the
    ''' second name also catches the third.
    ''' </summary>
    Private dsCadastros_loja_resumo_todasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCadastros_loja_resumo_ativasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the longer of the two ativas names. It pairs only with
    ''' dsCadastros_loja_resumo_ativasretaguardaCompleted.
    ''' </summary>
    Private dsCadastros_loja_resumo_ativasretaguardaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsCadastros_Verifica_PrefixoCompleted. Its capitalised segments do not affect
    ''' lookup.
    ''' </summary>
    Private dsCadastros_Verifica_PrefixoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' dsCaixa_operacoes_vendaEX on the next line and dsCaixa_operacoes_venda_pagamento further
    ''' down both extend this name. All three are separate fields.
    ''' </summary>
    Private dsCaixa_operacoes_vendaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The EX suffix joins "venda" with no underscore and recurs in
    ''' dsCaixa_operacoes_vendaEXCompleted.
    ''' </summary>
    Private dsCaixa_operacoes_vendaEXOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCaixa_pedido_loja_abertoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The repeated "caixa" in dsCaixa_caixa_ is part of the name and is matched by
    ''' dsCaixa_caixa_produtos_e_clienteCompleted.
    ''' </summary>
    Private dsCaixa_caixa_produtos_e_clienteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field has no ds or frm prefix. It pairs with transferir_caixaCompleted and is separate
    ''' from frmContaCorrente_TransferirOperationCompleted.
    ''' </summary>
    Private transferir_caixaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCaixa_CancelarVendaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsCaixa_operacoes_venda_pagamentoCompleted. This is the third name built on
    ''' dsCaixa_operacoes_venda.
    ''' </summary>
    Private dsCaixa_operacoes_venda_pagamentoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The dsCompra_ fields (pedcompra_recebecabec_pedcompra, pedcompra_consulta_filtros_novo,
    ''' Atualizar_Valor_Recebido) each pair with their own event. The repeated "pedcompra" here is
    ''' part of the identifier.
    ''' </summary>
    Private dsCompra_pedcompra_recebecabec_pedcompraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCompra_pedcompra_consulta_filtros_novoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCompra_Atualizar_Valor_RecebidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' dsConsultas_EvroviaGrupo on the next line extends this name. Each pairs with its own event.
    ''' </summary>
    Private dsConsultas_EvroviaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsConsultas_EvroviaGrupoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsConsultas_TitulosCCOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The prefix here is the singular "dsConsulta_", while its neighbours use "dsConsultas_". A
    ''' search on the plural prefix skips this field.
    ''' </summary>
    Private dsConsulta_saldos_contas_correntesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsConsultas_GarroriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsConsultas_OpenOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field has its own dsEntradasSaidasCC_ prefix, even though it sits among the
    ''' dsConsultas_ fields. Its event is dsEntradasSaidasCC_DetalhadoCompleted.
    ''' </summary>
    Private dsEntradasSaidasCC_DetalhadoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsConsultas_ExtratoProdutoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsConsultas_EvolucaoEstoqueVendasSemestralCompleted. It is separate from
    ''' dsCR_vendas_comparativo_semestralOperationCompleted further down, which also ends in
    ''' "semestral".
    ''' </summary>
    Private dsConsultas_EvolucaoEstoqueVendasSemestralOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field differs from dsCR_agrupado_loja_marca_grupoOperationCompleted on the next
    ''' line only by the _base_zero suffix. Each pairs with its own event.
    ''' </summary>
    Private dsCR_agrupado_loja_marca_grupo_base_zeroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_agrupado_loja_marca_grupoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsCR_Estoque_Geral_CompletoCompleted. The event name therefore holds "Completo"
    ''' followed by "Completed", and both words must stay in place.
    ''' </summary>
    Private dsCR_Estoque_Geral_CompletoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This differs from dsCR_estoque_por_marca_atualizar_receber_variaslojasOperationCompleted,
    ''' further up, only in "vendas" versus "receber".
    ''' </summary>
    Private dsCR_estoque_por_marca_atualizar_vendas_variaslojasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_melhores_modelos_todos_filtrosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_vendas_comparativo_semestralOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field adds _agrupado_cor to this name. Each pairs with its own event.
    ''' </summary>
    Private dsCR_giro_recebido_vendidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_giro_recebido_vendido_agrupado_corOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsCR_compras_grafico_guia_data_compra_entregaCompleted. It is separate from
    ''' dsCR_compras_e_cotasOperationCompleted, with which it shares only dsCR_compras_.
    ''' </summary>
    Private dsCR_compras_grafico_guia_data_compra_entregaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' dsCR_estoque_vendas_pedido pairs with its own event. It is separate from the
    ''' consultar_estoque_vendas_ fields further down, which have no dsCR_ prefix.
    ''' </summary>
    Private dsCR_estoque_vendas_pedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_vendas_dia_semanaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_horario_picoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_datas_recebimento_estoque_geralOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three fields start with dsCR_vendas_loja: this one with _ano, and lojaPA and lojaTM with no
    ''' underscore. Each suffix is part of a distinct name.
    ''' </summary>
    Private dsCR_vendas_loja_anoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The suffix PA joins "loja" directly, and dsCR_vendas_lojaPACompleted repeats it that way.
    ''' Don't explain it.
    ''' </summary>
    Private dsCR_vendas_lojaPAOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsCR_vendas_lojaTMOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Most frmConciliacao fields use an underscore after "Conciliacao".
    ''' frmConciliacaoBaixaAutomaticaComparar, frmConciliacaoEditar and the two BaixaEstornaParcela
    ''' fields do not, and their events follow the same spelling.
    ''' </summary>
    Private frmConciliacao_carrega_detalhes_lojaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_ApagarArquivoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_RetirarConciliacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This name has no underscore after "Conciliacao". A search on "frmConciliacao_" therefore
    ''' misses it.
    ''' </summary>
    Private frmConciliacaoBaixaAutomaticaCompararOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_CodigosEstabelecimentosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share the frmCR_ prefix and nothing else. Each pairs with its own
    ''' event.
    ''' </summary>
    Private frmCR_GraficoComparativo_FiltrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCR_VendasVendedor_VendasListaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmAgruparEnvios_SalvarCompleted. It is separate from
    ''' agrupar_financeiro_conciliacaoOperationCompleted further down.
    ''' </summary>
    Private frmAgruparEnvios_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmDefeitoFornecedorIncluir_EfetivarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and frmDefeitoFornecedorIncluir_Efetivar both end in Incluir_Efetivar. The
    ''' "Fornecedor" segment is what keeps them apart.
    ''' </summary>
    Private frmDefeitoIncluir_EfetivarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmDefeitoDevolverLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is separate from frmDefeitoFornecedorIncluir_EfetivarOperationCompleted
    ''' above. The "Novo" suffix is part of the name and is repeated in its event.
    ''' </summary>
    Private frmDefeitoFornecedorIncluir_EfetivarNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The underscore after "Defeito" is specific to this name and is repeated in
    ''' frmDefeito_DesmembrarCompleted.
    ''' </summary>
    Private frmDefeito_DesmembrarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three dsDRE_ fields follow (carregar_iniciais, carregar_valores, configurar). Each pairs
    ''' with its own event.
    ''' </summary>
    Private dsDRE_carregar_iniciaisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsDRE_carregar_valoresOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsDRE_configurarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next differ in the segment after "Digital". Here it is "Funcionario" with
    ''' no underscore; there it is an underscore followed by ManutencaoFotos_FTP.
    ''' </summary>
    Private frmDigitalFuncionario_CodigoTipoFotoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmDigital_ManutencaoFotos_FTPOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Pagamenos" is shared with the event frmPagamenosLojaEditarCompleted. Keep
    ''' the two spelled identically.
    ''' </summary>
    Private frmPagamenosLojaEditarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmConciliacaoEditarCompleted. Like frmConciliacaoBaixaAutomaticaComparar, it has
    ''' no underscore after "Conciliacao".
    ''' </summary>
    Private frmConciliacaoEditarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacaoBaixaEstornaParcelaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field is separate from frmConciliacaoBaixaEstornaParcelaOperationCompleted above
    ''' and pairs only with frmConciliacaoBaixaEstornaParcelaNovoCompleted.
    ''' </summary>
    Private frmConciliacaoBaixaEstornaParcelaNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share frmFuncFeriado. Incluir and Loja keep them apart.
    ''' </summary>
    Private frmFuncFeriadoIncluirOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncFeriadoLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field, frmFuncHoraExtraManutencao on the next line and frmFolhaConsultaHoraExtra
    ''' further down all contain "HoraExtra" and are separate fields with separate events.
    ''' </summary>
    Private frmFuncLancaHoraExtraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncHoraExtraManutencaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmFolha fields that follow mix "Lancamento", "Lancamentos", "Carrega" and "Carregar".
    ''' Each spelling is part of its own identifier.
    ''' </summary>
    Private frmFolhaFechamentoVendasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncLancamentoVerbaAutomaticaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmFuncLojaCompleted. frmFuncFeriadoLojaOperationCompleted, further up, also ends
    ''' in Loja and is a separate field.
    ''' </summary>
    Private frmFuncLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFolhaConsultaHoraExtraOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Here "Lancamento" is singular. frmFolhaLancamentosRecibo on the next line uses the plural
    ''' "Lancamentos", and each event keeps its own form.
    ''' </summary>
    Private frmFolhaLancamentoValeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFolhaLancamentosReciboOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field inserts "Diferenca" before the 13 of this name. Both end in a digit that is
    ''' part of the identifier.
    ''' </summary>
    Private frmFolhaLancamento13OperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFolhaLancamentoDiferenca13OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next both have Carrega and Recibo. frmFolhaCarregaReciboImpressaoLoja
    ''' further down reverses the order of Recibo and Impressao and adds Loja.
    ''' </summary>
    Private frmFolhaCarregaVerbasReciboOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFolhaCarregaImpressaoReciboOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Libera" here and "Liberar" in frmFolhaLiberarRecibosLoja further down are different
    ''' spellings. Each is matched by its own event.
    ''' </summary>
    Private frmFolhaLiberaBloqueiaImpressaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Carregar" has a trailing r here, unlike "Carrega" in the other frmFolha loading fields. The
    ''' event frmFolhaCarregarListagemBancoCompleted keeps it.
    ''' </summary>
    Private frmFolhaCarregarListagemBancoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFolhaLiberarRecibosLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmFolhaCarregaReciboImpressaoLojaCompleted. The word order differs from
    ''' frmFolhaCarregaImpressaoReciboOperationCompleted.
    ''' </summary>
    Private frmFolhaCarregaReciboImpressaoLojaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The three frmComissoes fields end in BasicoSalvarTodas, TabelaPremioSalvar and
    ''' TabelaPremioSalvarTodas. The second is a prefix of the third.
    ''' </summary>
    Private frmComissoesBasicoSalvarTodasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' TabelaPremioSalvar is the shorter of the two TabelaPremio names. This field pairs only with
    ''' frmComissoesTabelaPremioSalvarCompleted.
    ''' </summary>
    Private frmComissoesTabelaPremioSalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmComissoesTabelaPremioSalvarTodasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncListaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share frmFichaFuncionario_. The lower-case carregarficha and the
    ''' capitalised Salvar tails pair with their own events.
    ''' </summary>
    Private frmFichaFuncionario_carregarfichaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFichaFuncionario_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncionariosAniversariantesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmCarregaPDGeral_AgrupadoCompleted. Two capital letters inside the name form a
    ''' segment that should be left as it is.
    ''' </summary>
    Private frmCarregaPDGeral_AgrupadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Funcioarios" is shared with the event
    ''' frmGraficoDespesasFuncioariosCompleted, and the name pairing depends on it.
    ''' </summary>
    Private frmGraficoDespesasFuncioariosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The singular "Comissao" in this name is not the plural "Comissoes" used by the
    ''' dsComissoesPremios fields. It pairs with dsComissaoProdutoSelnerenCompleted.
    ''' </summary>
    Private dsComissaoProdutoSelnerenOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmFuncPD_Alterar_PAGO_ABERTOCompleted. The upper-case words are matched without
    ''' regard to case. This field is separate from the frmFundPD and frmFuncionaroPD fields next to
    ''' it.
    ''' </summary>
    Private frmFuncPD_Alterar_PAGO_ABERTOOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The prefix "frmFund" here and "frmFuncionaro" on the next field are matched letter for
    ''' letter by their events. Correcting one side alone breaks the pairing.
    ''' </summary>
    Private frmFundPD_Alterar_Verba_CPnotaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFuncionaroPD_ExcluirOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share frmFornecedor. Marcas_Salvar and Manutencao_SalvarNovo each
    ''' pair with their own event.
    ''' </summary>
    Private frmFornecedorMarcas_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFornecedorManutencao_SalvarNovoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field ends in LerProdutos, plural. frmInventario_LerProdutoCodigo on the next line uses
    ''' singular "Produto". Each pairs with its own event.
    ''' </summary>
    Private frmCarregarLote_LerProdutosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmInventario_LerProdutoCodigoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmInventario_ fields here mix "Servidor" with "UmModelo", "com_marca" and "marca" in
    ''' different orders. Each exact sequence names one event.
    ''' </summary>
    Private frmInventario_efetivar_inventario_UmModelo_ServidorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmInventario_produtos_inventario_Servidor_com_marcaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' efetivar_inventario_Servidor_marca differs from efetivar_inventario_UmModelo_Servidor, two
    ''' fields up, in both word order and content.
    ''' </summary>
    Private frmInventario_efetivar_inventario_Servidor_marcaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmInventario_ArquivoCodigosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Three fields start with frmGerenciarLicencas_: GravaLocal, grava_licenca_local and
    ''' grava_local_aprovacao. The difference in case between GravaLocal and grava has no effect,
    ''' but the underscores and the extra words do.
    ''' </summary>
    Private frmGerenciarLicencas_GravaLocalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmGerenciarLicencas_grava_licenca_localOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmAtivaLoja_GravaLocalCompleted. It shares the GravaLocal tail with
    ''' frmGerenciarLicencas_GravaLocalOperationCompleted and is a separate field.
    ''' </summary>
    Private frmAtivaLoja_GravaLocalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmGerenciarLicencas_grava_local_aprovacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmLogConfigurar_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmUsuarioNovo_Gravar_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmUsuarioNovo_Gravar_UOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmUsuarioSenha_Gravar_UOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmUsuarioStatus_Gravar_UOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmControleAcesso fields end in Principal_salvar, Copiar_salvar, Opcao_salvar and,
    ''' further down, Loja_salvar. Each pairs with its own event.
    ''' </summary>
    Private frmControleAcessoPrincipal_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmControleAcessoCopiar_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmControleAcessoOpcao_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmUsuarioRepresentante_ and frmUsuarioRepresentanteSenha_ differ by "Senha" and by where
    ''' the underscore falls. The events copy each form exactly.
    ''' </summary>
    Private frmUsuarioRepresentante_Gravar_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmUsuarioRepresentanteSenha_Gravar_UOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmUsuarioRepresentante_MarcasCompleted. It is separate from
    ''' frmFornecedorMarcas_SalvarOperationCompleted.
    ''' </summary>
    Private frmUsuarioRepresentante_MarcasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the Loja member of the frmControleAcesso group and pairs with
    ''' frmControleAcessoLoja_salvarCompleted.
    ''' </summary>
    Private frmControleAcessoLoja_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and frmVelmerexCriarCaixa further down both contain "Velmerex", in different
    ''' positions. They are separate fields.
    ''' </summary>
    Private frmScriptVelmerexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAcertarDatasIncidenciaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmVelmerexCriarCaixaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmReindexarTodasTabelasCompleted. It is separate from the tabelas fields with no
    ''' frm prefix, such as carregar_tabelas_Servidor.
    ''' </summary>
    Private frmReindexarTodasTabelasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmMP_ fields that follow run to the end of this group. Each pairs with the event of the
    ''' same name plus Completed. Similar tails such as NotaSalvar and NotaEntradaSalvar must not be
    ''' merged.
    ''' </summary>
    Private frmMP_InserirAlterarProdutoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_EanOKOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMP_Estoque_Geral and frmMP_Atualizacao_Estoque on the next line both mention Estoque in
    ''' different positions. frmMP_Atualizacao_PrecoPadrao, further down, shares the Atualizacao_
    ''' segment.
    ''' </summary>
    Private frmMP_Estoque_GeralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_Atualizacao_EstoqueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_ApagarProdutoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_LojasUsarEstoqueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_GravarPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_ValidarDadosPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field adds "Pendente" to this name. The shorter one pairs only with
    ''' frmMP_EstoqueParaPedidoCompleted.
    ''' </summary>
    Private frmMP_EstoqueParaPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_EstoqueParaPedidoPendenteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_PedidoMudaStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMP_Carrega_Pedidos_Loja_Enviados_Hoje on the next line extends this name. Each pairs with
    ''' its own event.
    ''' </summary>
    Private frmMP_Carrega_Pedidos_LojaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_Carrega_Pedidos_Loja_Enviados_HojeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMP_AceitarGerarTransferencia and frmMP_ApagarTransferenciaVinculada both contain
    ''' "Transferencia". frmMP_RecebimentoTransferenciaVirtual is a third field with that word.
    ''' </summary>
    Private frmMP_AceitarGerarTransferenciaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_ApagarTransferenciaVinculadaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_RecebimentoTransferenciaVirtualOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarEmissaoNFEOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmMP_NotaSalvarCompleted. frmMP_NotaEntradaSalvar and frmNFE_NotaSalvar are
    ''' separate fields with similar tails.
    ''' </summary>
    Private frmMP_NotaSalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CorrigirProdutoPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarDevolucaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Entrada" is what separates this name from frmMP_NotaSalvarOperationCompleted.
    ''' </summary>
    Private frmMP_NotaEntradaSalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next share "Troca" with different verbs before it. Each pairs with its
    ''' own event.
    ''' </summary>
    Private frmMP_GerarPedidoTrocaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_ReiniciarTrocaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name contains "Completa" just before OperationCompleted, and the event repeats it as
    ''' frmMP_AlteraStatusNFeEmitidaCompletaCompleted. "Completa" must not be read as part of the
    ''' standard suffix.
    ''' </summary>
    Private frmMP_AlteraStatusNFeEmitidaCompletaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CanalLogoAtualizaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarNotasEmitidasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_IncluirAtualizarExcluirTabelaPrecosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMP_VincularPedidoNFe_Velmerex further down extends this name. The shorter name pairs only
    ''' with frmMP_VincularPedidoNFeCompleted.
    ''' </summary>
    Private frmMP_VincularPedidoNFeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmMP_AtualizarRastreio and frmMP_CarregarCodigoRastreio on the next line both contain
    ''' "Rastreio" and are separate fields.
    ''' </summary>
    Private frmMP_AtualizarRastreioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarCodigoRastreioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarLinksFotoPedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_Atualizacao_PrecoPadraoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarDanfeEtiquetaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The "64" inside this name is part of the identifier and recurs in
    ''' frmMP_InserirBloco64NFECompleted.
    ''' </summary>
    Private frmMP_InserirBloco64NFEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMP_CarregarNFE_para_IntegracaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmMP_VincularPedidoNFe_VelmerexCompleted. It is the _Velmerex extension of
    ''' frmMP_VincularPedidoNFeOperationCompleted.
    ''' </summary>
    Private frmMP_VincularPedidoNFe_VelmerexOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "carreganota" is written as one word here. dsNFE_carrega_cor_tamanho_produto, further up,
    ''' separates "carrega" with an underscore.
    ''' </summary>
    Private dsNFE_carreganotaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dsNFE_fornecedor_partenomeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with dsNFE_numero_notaCompleted. The three dsNFE_ fields in this run each have their
    ''' own event.
    ''' </summary>
    Private dsNFE_numero_notaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field extends this name with _SemNumeracao. frmMP_NotaSalvarOperationCompleted,
    ''' further up, has the same NotaSalvar tail under a different prefix.
    ''' </summary>
    Private frmNFE_NotaSalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmNFE_NotaSalvar_SemNumeracaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted further down extends this name with
    ''' _DataSet. The two are separate fields.
    ''' </summary>
    Private frmNFE_NfeGravarXMLRecebimentoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The letters ICMS are part of the identifier and are matched by
    ''' frmNFE_ComplementoICMS_SalvarCompleted. Case does not matter here.
    ''' </summary>
    Private frmNFE_ComplementoICMS_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Ajsute" here, and again in
    ''' frmNFE_AjsuteValorNotaVelmerexOperationCompleted, is matched by the corresponding events.
    ''' </summary>
    Private frmNFE_AjsuteImpostosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and frmNFE_NfeGravarXMLRecebimento_DataSet on the next line both end in _DataSet.
    ''' Their other segments differ.
    ''' </summary>
    Private frmNFE_CapturarXML_DataSetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmNFE_NfeGravarXMLRecebimento_DataSetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmNFE_AjsuteValorNotaVelmerexOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' testar_conexao, atualiza_versao_sistema and frmPrincipal_validar_usuario_acesso each pair
    ''' with their own event.
    ''' </summary>
    Private testar_conexaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private atualiza_versao_sistemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPrincipal_validar_usuario_acessoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The three frmMenuPersonalizado_ fields end in Salvar, Excluir and Atribuir. Each pairs with
    ''' its own event.
    ''' </summary>
    Private frmMenuPersonalizado_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMenuPersonalizado_ExcluirOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMenuPersonalizado_AtribuirOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmPRMarcaCategoria_carregarpromocoes and frmPRBrinde_carregarpromocoes, further down, share
    ''' "carregarpromocoes". Only the segment after frmPR differs.
    ''' </summary>
    Private frmPRMarcaCategoria_carregarpromocoesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmPR_SalvarTipo1, frmPR_SalvarTipo2 and frmPR_SalvarTipo2Brinde are three fields. Tipo2 is
    ''' a prefix of Tipo2Brinde, so both match a search on the shorter name.
    ''' </summary>
    Private frmPR_SalvarTipo1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPR_SalvarTipo2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPRBrinde_carregarpromocoesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPR_SalvarTipo2BrindeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmPR_ approve and cancel fields come in plain and "brinde" forms, with the word
    ''' appended directly. Each of the four pairs with its own event.
    ''' </summary>
    Private frmPR_aprovarpromocaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPR_cancelarpromocaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPR_aprovarpromocaobrindeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPR_cancelarpromocaobrindeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmPR_criarcopiapromocaoCompleted. It is the only frmPR_ field that creates a
    ''' copy.
    ''' </summary>
    Private frmPR_criarcopiapromocaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _string tail is part of this name. This field is separate from the four
    ''' carrega_cadastro_padrao family fields described further down, and from
    ''' carrega_cadastro_padrao_campos.
    ''' </summary>
    Private carrega_cadastro_padrao_stringOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the plain carrega_cadastro_padrao name. Its event carrega_cadastro_padraoCompleted
    ''' is separate from the events of each suffixed field.
    ''' </summary>
    Private carrega_cadastro_padraoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The carrega_cadastro_padrao family has four separate fields: the plain name, _2order,
    ''' _int and _int_2order. Each pairs with its own event, so a suffix cannot be dropped or
    ''' reordered.
    ''' </summary>
    Private carrega_cadastro_padrao_2orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private carrega_cadastro_padrao_intOperationCompleted As System.Threading.SendOrPostCallback
    
    Private carrega_cadastro_padrao_int_2orderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and carrega_cadastro_query on the next line differ by the _int tail, as
    ''' carrega_cadastro_padrao and carrega_cadastro_padrao_int do.
    ''' </summary>
    Private carrega_cadastro_query_intOperationCompleted As System.Threading.SendOrPostCallback
    
    Private carrega_cadastro_queryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' web_incluir_registro, web_alterar_registro and web_excluir_registro share the web_ prefix
    ''' and the _registro ending. Only the verb separates them.
    ''' </summary>
    Private web_incluir_registroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private web_alterar_registroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private web_excluir_registroOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with web_move_cima_baixo_devCompleted. The _dev tail is part of the name.
    ''' </summary>
    Private web_move_cima_baixo_devOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' verifica_modelo_utilizado and verifica_produto_utilizado on the next line differ in one
    ''' word. verifica_produto_utilizado_lista further down extends the second.
    ''' </summary>
    Private verifica_modelo_utilizadoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private verifica_produto_utilizadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Several fields build on consultar_estoque: this plain one, _transferencias, _com_vendas,
    ''' _vendas_compras and _vendas_compras_agrupado. Each pairs with its own event.
    ''' </summary>
    Private consultar_estoqueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the _lista extension of verifica_produto_utilizadoOperationCompleted and pairs with
    ''' verifica_produto_utilizado_listaCompleted.
    ''' </summary>
    Private verifica_produto_utilizado_listaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private consultar_estoque_transferenciasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private carrega_lista_tabelasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name starts with carrega_cadastro_padrao, yet it is a field of its own with its own
    ''' event carrega_cadastro_padrao_camposCompleted.
    ''' </summary>
    Private carrega_cadastro_padrao_camposOperationCompleted As System.Threading.SendOrPostCallback
    
    Private consultar_estoque_com_vendasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private consultar_estoque_vendas_comprasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _agrupado tail separates this name from
    ''' consultar_estoque_vendas_comprasOperationCompleted.
    ''' </summary>
    Private consultar_estoque_vendas_compras_agrupadoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private carrega_giro_modeloOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' atualizar_tabelas_padrao, select_tabelas_padrao and select_tabelas_padrao_unica share
    ''' tabelas_padrao. Each pairs with its own event.
    ''' </summary>
    Private atualizar_tabelas_padraoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private select_tabelas_padraoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private select_tabelas_padrao_unicaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCadastroGradeTamanho_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The _IU fields here (Categorias, FormasPagamentoCompra, Lojas, Marcas) and
    ''' frmCredFaixaAcordoManutencao_IU further down share the same tail. Each pairs with its own
    ''' event.
    ''' </summary>
    Private frmCategoriasManutencao_IUOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmFormasPagamentoCompraManutencao_IUOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmLojasManutencao_IUOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmLojas_Logo and frmLojas_Letra further down share frmLojas_ and differ only after it.
    ''' </summary>
    Private frmLojas_LogoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmMarcasManutencao_IUOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the capital F here has no effect on
    ''' lookup. Declaring another field that differs from this one only in letter case would be
    ''' a duplicate declaration and would not compile.
    ''' </summary>
    Private FrmMarcasRelacionarAutomaticoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmOutrosParametrosComFTP_SalvarCompleted. The FTP letters are matched regardless
    ''' of case.
    ''' </summary>
    Private frmOutrosParametrosComFTP_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmLojas_LetraOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field ends in ImprimeFechamento, and the next adds "Estacoes".
    ''' frmListagemCaixaDetalhado and frmListagemCaixaDetalhadoEstacao follow with the singular
    ''' form. Each of the four has its own event.
    ''' </summary>
    Private frmListagemCaixaImprimeFechamentoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmListagemCaixaImprimeFechamentoEstacoesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmListagemCaixaDetalhadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Estacao" is singular here, while frmListagemCaixaImprimeFechamentoEstacoes uses the plural.
    ''' The events copy each form.
    ''' </summary>
    Private frmListagemCaixaDetalhadoEstacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with corrigir_pagamento_vendaCompleted.
    ''' corrigir_pagamento_conciliacaoOperationCompleted further down shares the corrigir_pagamento_
    ''' opening and is separate.
    ''' </summary>
    Private corrigir_pagamento_vendaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The CB_ fields run through CB_ReativarCashback. CB_RegistrarLordaNor here and
    ''' CDESC_RegistrarLordaNor further down share a tail but have different prefixes and separate
    ''' events.
    ''' </summary>
    Private CB_SelectGerarCreditoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_RegistrarLordaNorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_ApagarLordaNorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_SelectAdministrarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_RegistrarNovaMensagemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CB_QtdSMSEnviadoMesCorrente, further down, extends this name. Each pairs with its own event.
    ''' </summary>
    Private CB_QtdSMSEnviadoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_MudarStatusVencidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CDESC_ConsultaGerencialOperationCompleted further down has the same ConsultaGerencial tail.
    ''' The prefix decides the pairing.
    ''' </summary>
    Private CB_ConsultaGerencialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_QtdSMSEnviadoMesCorrenteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CB_ReativarCashbackOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CDESC_GerarCupom and CDESC_CriarCupom further down both end in Cupom, and CDESC_CupomEmUso
    ''' starts with it. These are three separate fields.
    ''' </summary>
    Private CDESC_GerarCupomOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CDESC_RegistrarLordaNorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CDESC_CupomEmUsoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CDESC_CriarCupomOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CDESC_ConsultaGerencialOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmClientesCadastro_Filtrar and frmClientesPerfil_Filtrar share _Filtrar.
    ''' frmClientes_SalvarCadastro and frmClientesCrediario_SalvarCadastro share _SalvarCadastro. In
    ''' each pair the first segment decides the event.
    ''' </summary>
    Private frmClientesCadastro_FiltrarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field has no frm prefix. It pairs with buscar_compras_clienteCompleted.
    ''' </summary>
    Private buscar_compras_clienteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmClientes_SalvarCadastroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmClientesPerfil_FiltrarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmClientes_VerificarCelularCadastradoCompleted. It is separate from the
    ''' _SalvarCadastro fields, even though it also contains "Cadastr".
    ''' </summary>
    Private frmClientes_VerificarCelularCadastradoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmClientesCrediario_SalvarCadastroOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmCred fields that follow include pairs that differ only by a suffix: GravarContrato
    ''' and GravarContratoAcordo, CarregaContratosCliente and CarregaContratosClienteParaAcordo,
    ''' InserirChamado and InserirChamadoNegativacaoMassa.
    ''' </summary>
    Private frmCredParametros_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredFaixaAcordoManutencao_IUOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GravarContratoAcordo further down extends this name. The shorter one pairs only with
    ''' frmCredGravarContratoCompleted.
    ''' </summary>
    Private frmCredGravarContratoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredCarregaContratoCompletoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmCredCarregaContratosClienteParaAcordo extends this name. frmCredCarregaContratoCompleto
    ''' uses singular "Contrato" and is a third, separate field.
    ''' </summary>
    Private frmCredCarregaContratosClienteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field and the next differ in the verb, Cancelar versus Excluir. Each pairs with its own
    ''' event.
    ''' </summary>
    Private frmCredCancelarContratoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredExcluirContratoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredCarregaContratosClienteParaAcordoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredGravarContratoAcordoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredAbrirParcelaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmCredInserirChamadoCompleted. The NegativacaoMassa variant further down is a
    ''' separate field.
    ''' </summary>
    Private frmCredInserirChamadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmParcelasDetalhado_Consulta and frmContratos_ConsultaAgrupado on the next line use
    ''' different word orders around Consulta. Each has its own event.
    ''' </summary>
    Private frmParcelasDetalhado_ConsultaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmContratos_ConsultaAgrupadoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The next field adds "Plano" to this name. The shorter name pairs only with
    ''' frmPosicaoGeralCrediarioCompleted.
    ''' </summary>
    Private frmPosicaoGeralCrediarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPosicaoGeralCrediarioPlanoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredConsultaResumoMensalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredRetirarTACOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredBaixarParcelaCrediarioOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredInserirChamadoNegativacaoMassaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCredRetornarDataPrimeiraCompraOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' BoaVistaConsultaRestricao and BoaVistaConsultaScore on the next line differ only in the last
    ''' word. Each pairs with its own event.
    ''' </summary>
    Private BoaVistaConsultaRestricaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private BoaVistaConsultaScoreOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' novo_numero_pedido and verifica_pedido_existe on the next line have no frm prefix. Each
    ''' pairs with its own event.
    ''' </summary>
    Private novo_numero_pedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private verifica_pedido_existeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The spelling "Ajustaes" is part of the identifier and is repeated in
    ''' frmPedidosAjustaes_excluir_produtoCompleted. The two must stay spelled alike.
    ''' </summary>
    Private frmPedidosAjustaes_excluir_produtoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPedidoCompra_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmAlteraQuantidadePedCompra_ here and frmAlteraQuantidadeRecebidaPedcompra_ further down
    ''' differ by "Recebida" and by letter case. Case has no effect, but "Recebida" does.
    ''' </summary>
    Private frmAlteraQuantidadePedCompra_alterar_quantidadeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Pedcompra" in lower case here and "PedCompra" in other names are the same to the compiler.
    ''' This field still differs from the others by "Recebida" and pairs with its own event.
    ''' </summary>
    Private frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' frmAlteraQuantidadePedcompraAjustes has no underscore before Ajustes.
    ''' frmAlteraQuantidadePedCompra_lista further down also shares the opening stem.
    ''' </summary>
    Private frmAlteraQuantidadePedcompraAjustesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Compras segment sets this field apart from frmMetasLojas_SalvarOperationCompleted. Each
    ''' pairs with its own event.
    ''' </summary>
    Private frmMetasComprasLojas_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmIncluirTamanhoPedidoMultiplo_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAlteraQuantidadePedCompra_listaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmAvisoLoja_salvarOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "Carreg" and "Completo" are part of this name. The event
    ''' frmComprasCarregPedidoCompletoCompleted places "Completo" just before "Completed".
    ''' </summary>
    Private frmComprasCarregPedidoCompletoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmCotaComprador_SalvarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmPedidos_retorna_ultimo_pedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with estorno_recebimento_sem_pedidoCompleted. It is separate from
    ''' frmHistoricoRecebimentoDetalhe_estornar_marcadosOperationCompleted, which uses "estornar".
    ''' </summary>
    Private estorno_recebimento_sem_pedidoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The frmConciliacao_ fields that finish the block (Gravar_Arquivo, lojas, carregaconciliacao,
    ''' relacionar_registros, associar_NSU, conciliar, atualiza_cabec_arquivo,
    ''' acertar_status_transacao) each pair with their own event.
    ''' </summary>
    Private frmConciliacao_Gravar_ArquivoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_lojasOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' "carregaconciliacao" is written as one word and is repeated in
    ''' frmConciliacao_carregaconciliacaoCompleted.
    ''' </summary>
    Private frmConciliacao_carregaconciliacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_relacionar_registrosOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_associar_NSUOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with frmConciliacao_conciliarCompleted. "conciliar" here is separate from the
    ''' "Conciliacao" in the prefix.
    ''' </summary>
    Private frmConciliacao_conciliarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private frmConciliacao_atualiza_cabec_arquivoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field shares the corrigir_pagamento_ opening with
    ''' corrigir_pagamento_vendaOperationCompleted. It has no frm prefix and pairs with
    ''' corrigir_pagamento_conciliacaoCompleted.
    ''' </summary>
    Private corrigir_pagamento_conciliacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Pairs with agrupar_financeiro_conciliacaoCompleted. It is separate from
    ''' frmAgruparEnvios_SalvarOperationCompleted and from
    ''' dsFinanceiro_consulta_conciliacaoOperationCompleted.
    ''' </summary>
    Private agrupar_financeiro_conciliacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This is the last SendOrPostCallback field before the Boolean flag. It pairs with
    ''' frmConciliacao_acertar_status_transacaoCompleted.
    ''' </summary>
    Private frmConciliacao_acertar_status_transacaoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic initializes a Boolean field to False, so a newly created proxy starts with
    ''' this flag cleared.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Event dsCR_EstoquePassadoTeoricoPadraoCompleted As dsCR_EstoquePassadoTeoricoPadraoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_EstoquePassadoTeoricoCompleted As dsCR_EstoquePassadoTeoricoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_compras_e_cotasCompleted As dsCR_compras_e_cotasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_estoque_por_marca_atualizar_receberCompleted As dsCR_estoque_por_marca_atualizar_receberCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_estoque_por_marca_atualizar_receber_variaslojasCompleted As dsCR_estoque_por_marca_atualizar_receber_variaslojasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_Estoque_Geral_CompletoNovoCompleted As dsCR_Estoque_Geral_CompletoNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_Estoque_Movimentacao_MarcaCompleted As dsCR_Estoque_Movimentacao_MarcaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsDefeito_defeito_filtrosCompleted As dsDefeito_defeito_filtrosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_estoque_transferenciaCompleted As dsEstoque_estoque_transferenciaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_exportar_estoqueCompleted As dsEstoque_exportar_estoqueCompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_exportar_estoque2Completed As dsEstoque_exportar_estoque2CompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_exportar_estoque3Completed As dsEstoque_exportar_estoque3CompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_consulta_recebimentosCompleted As dsEstoque_consulta_recebimentosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsEstoque_consulta_recebimentos_pelo_modeloCompleted As dsEstoque_consulta_recebimentos_pelo_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFinanceiro_previsao_pedidosCompleted As dsFinanceiro_previsao_pedidosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFinanceiro_carregar_spedCompleted As dsFinanceiro_carregar_spedCompletedEventHandler
    
    '''<remarks/>
    Public Event dsComissoesPremiosCompleted As dsComissoesPremiosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsVendaVistaPrazoCompleted As dsVendaVistaPrazoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsVendaVistaPrazo_LojaEstacaoCompleted As dsVendaVistaPrazo_LojaEstacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsComissoesPremiosLojaCompleted As dsComissoesPremiosLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsComissoesPremiosEvolucaoCompleted As dsComissoesPremiosEvolucaoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFinanceiro_acompanhamento_dravevexCompleted As dsFinanceiro_acompanhamento_dravevexCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFinanceiro_consulta_conciliacaoCompleted As dsFinanceiro_consulta_conciliacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFinanceiro_previsao_pedidos_mes_saldoCompleted As dsFinanceiro_previsao_pedidos_mes_saldoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFornecedor_fornecedor_partenomeCompleted As dsFornecedor_fornecedor_partenomeCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFornecedor_fornecedor_partenome_pedcompraCompleted As dsFornecedor_fornecedor_partenome_pedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFornecedor_fornecedor_resumoCompleted As dsFornecedor_fornecedor_resumoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsFornecedor_fornecedor_indefinidoCompleted As dsFornecedor_fornecedor_indefinidoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsImpPedidoCompra_pedido_item_fotoCompleted As dsImpPedidoCompra_pedido_item_fotoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsInventario_modelos_com_estoqueCompleted As dsInventario_modelos_com_estoqueCompletedEventHandler
    
    '''<remarks/>
    Public Event dsInventario_sortidoCompleted As dsInventario_sortidoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsInventario_sortido_produtosCompleted As dsInventario_sortido_produtosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsInventario_modelos_com_estoque_marcaCompleted As dsInventario_modelos_com_estoque_marcaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsLogin_usuario_acesso_configurar_principalCompleted As dsLogin_usuario_acesso_configurar_principalCompletedEventHandler
    
    '''<remarks/>
    Public Event dsLogin_usuario_acesso_configurar_opcaoCompleted As dsLogin_usuario_acesso_configurar_opcaoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_consulta_cnota_codigoCompleted As dsPagar_consulta_cnota_codigoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_consulta_cnota_filtrosCompleted As dsPagar_consulta_cnota_filtrosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_consulta_cnota_pedcompraCompleted As dsPagar_consulta_cnota_pedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_consulta_pedcompraCompleted As dsPagar_consulta_pedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_verifica_titulos_pagosCompleted As dsPagar_verifica_titulos_pagosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_grafico_lojasCompleted As dsPagar_grafico_lojasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_despesas_acumuladas_centro_variosCompleted As dsPagar_despesas_acumuladas_centro_variosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmContaCorrente_LancarCompleted As frmContaCorrente_LancarCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_consulta_titulo_aberto_pagoCompleted As dsPagar_consulta_titulo_aberto_pagoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_despesas_acumuladas_centro_varios_fornecedorCompleted As dsPagar_despesas_acumuladas_centro_varios_fornecedorCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_XMLCentroCustoCompleted As dsPagar_XMLCentroCustoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_XMLIncluirCNPJFornecedorCompleted As dsPagar_XMLIncluirCNPJFornecedorCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_DuplicidadeNFCompleted As dsPagar_DuplicidadeNFCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_visao_anualCompleted As dsPagar_visao_anualCompletedEventHandler
    
    '''<remarks/>
    Public Event dsPagar_extrato_cc_subgrupoCompleted As dsPagar_extrato_cc_subgrupoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmContaCorrente_TransferirCompleted As frmContaCorrente_TransferirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmProvisoesDuplicarAnoCompleted As frmProvisoesDuplicarAnoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmProvisoesLancar_SalvarCompleted As frmProvisoesLancar_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modeloCompleted As dsProduto_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_codigoCompleted As dsProduto_modelo_codigoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_codmarcaCompleted As dsProduto_modelo_codmarcaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_codpedcompraCompleted As dsProduto_modelo_codpedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_fornecedorCompleted As dsProduto_modelo_fornecedorCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_partedescricaoCompleted As dsProduto_modelo_partedescricaoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_categoriaCompleted As dsProduto_categoriaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_gradeauxCompleted As dsProduto_gradeauxCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_cor_aux_codmodeloCompleted As dsProduto_modelo_cor_aux_codmodeloCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_atribuir_codbarrasCompleted As dsProduto_atribuir_codbarrasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_modelo_cor_codpedcompraCompleted As dsProduto_modelo_cor_codpedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_produto_codmodeloCompleted As dsProduto_produto_codmodeloCompletedEventHandler
    
    '''<remarks/>
    Public Event dsProduto_produto_em_pedido_abertoCompleted As dsProduto_produto_em_pedido_abertoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsSacolas_PainelCompleted As dsSacolas_PainelCompletedEventHandler
    
    '''<remarks/>
    Public Event dsTransferencia_transferencia_incluir_variasCompleted As dsTransferencia_transferencia_incluir_variasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsTransferencia_transferencia_modeloCompleted As dsTransferencia_transferencia_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event dsVenda_metas_loja_mes_anoCompleted As dsVenda_metas_loja_mes_anoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsVenda_metas_vendedor_loja_mes_anoCompleted As dsVenda_metas_vendedor_loja_mes_anoCompletedEventHandler
    
    '''<remarks/>
    Public Event carregar_tabelas_ServidorCompleted As carregar_tabelas_ServidorCompletedEventHandler
    
    '''<remarks/>
    Public Event deletar_tabelas_servidorCompleted As deletar_tabelas_servidorCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_notasrecebidasCompleted As nfeConsulta_notasrecebidasCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_satemitidoCompleted As nfeConsulta_satemitidoCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_satFinanceiroCompleted As nfeConsulta_satFinanceiroCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_satProdutosCompleted As nfeConsulta_satProdutosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsNFE_NotasEmitidasSpedCompleted As dsNFE_NotasEmitidasSpedCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_satemitido_semvendaCompleted As nfeConsulta_satemitido_semvendaCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_impostos_totalCompleted As nfeConsulta_impostos_totalCompletedEventHandler
    
    '''<remarks/>
    Public Event dsNFE_carrega_cor_tamanho_produtoCompleted As dsNFE_carrega_cor_tamanho_produtoCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_chaves_acessoCompleted As nfeConsulta_chaves_acessoCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeEntradasRecebimentoCompleted As nfeEntradasRecebimentoCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeMarcasItensCompleted As nfeMarcasItensCompletedEventHandler
    
    '''<remarks/>
    Public Event nfeConsulta_repositorioNFECompleted As nfeConsulta_repositorioNFECompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_SubgrupoManutencao_UICompleted As frmCP_SubgrupoManutencao_UICompletedEventHandler
    
    '''<remarks/>
    Public Event frmNotasLancar_SalvarCompleted As frmNotasLancar_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTitulo_Pagar_Multiplo_ConfirmaCompleted As frmTitulo_Pagar_Multiplo_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_CentroCustoRateio_SalvarCompleted As frmCP_CentroCustoRateio_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_TituloEditarCompleted As frmCP_TituloEditarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_TituloAlterarLocalMarcadosCompleted As frmCP_TituloAlterarLocalMarcadosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTitulo_Pagos_EstornoMultiploCompleted As frmTitulo_Pagos_EstornoMultiploCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNotas_AcertoNCMCompleted As frmNotas_AcertoNCMCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNotas_Alterar_StatusConferencia_MultiploCompleted As frmNotas_Alterar_StatusConferencia_MultiploCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTitulos_Alterar_StatusConferencia_MultiploCompleted As frmTitulos_Alterar_StatusConferencia_MultiploCompletedEventHandler
    
    '''<remarks/>
    Public Event status_pagar_genericoCompleted As status_pagar_genericoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNotasDuplicarAnoCompleted As frmNotasDuplicarAnoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_TituloAlterarCCPrevistaMarcadosCompleted As frmCP_TituloAlterarCCPrevistaMarcadosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_CentroCustoManutencao_UINovoCompleted As frmCP_CentroCustoManutencao_UINovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCP_GrupoManutencao_UICompleted As frmCP_GrupoManutencao_UICompletedEventHandler
    
    '''<remarks/>
    Public Event frmNotasClonarLancamentoCompleted As frmNotasClonarLancamentoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlterarCor_ConfirmaCompleted As frmAlterarCor_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlterarCusto_ConfirmaCompleted As frmAlterarCusto_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtribuirCodBarrasManutencao_ConfirmaCompleted As frmAtribuirCodBarrasManutencao_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtribuirSKU_ConfirmaCompleted As frmAtribuirSKU_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtribuirCodProprio_ConfirmaCompleted As frmAtribuirCodProprio_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConsultaPreco_ConfirmaCompleted As frmConsultaPreco_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_CarregaBasicoCompleted As frmModelos_CarregaBasicoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_ativa_inativa_modeloCompleted As frmModelos_ativa_inativa_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_excluir_modeloCompleted As frmModelos_excluir_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_excluir_modelocorCompleted As frmModelos_excluir_modelocorCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_excluir_tamanhoCompleted As frmModelos_excluir_tamanhoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmProduto_SalvarCompleted As frmProduto_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlterarPontos_ConfirmaCompleted As frmAlterarPontos_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraUltimoRecebimento_ConfirmaCompleted As frmAlteraUltimoRecebimento_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtribuirEAN_ConfirmaCompleted As frmAtribuirEAN_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPrecoPorLoja_SalvarCompleted As frmPrecoPorLoja_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmModelos_CarregaRelatorioFaltasNovoCompleted As frmModelos_CarregaRelatorioFaltasNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtribuirEAN_VerificarDuplicidadeCompleted As frmAtribuirEAN_VerificarDuplicidadeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraPrecoAtacado_ConfirmaCompleted As frmAlteraPrecoAtacado_ConfirmaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPrecoPorLojaGeral_SalvarCompleted As frmPrecoPorLojaGeral_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPontos_carregar_pontosCompleted As frmPontos_carregar_pontosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPontos_resgatarCompleted As frmPontos_resgatarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValeTroca_filtrarCompleted As frmValeTroca_filtrarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValeTroca_cadastrarCompleted As frmValeTroca_cadastrarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValeTroca_alterastatusCompleted As frmValeTroca_alterastatusCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValePresente_cadastrarCompleted As frmValePresente_cadastrarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValePresente_lancamentoCompleted As frmValePresente_lancamentoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPontos_produtos_limpar_marcaCompleted As frmPontos_produtos_limpar_marcaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmValeTroca_VerPedidoCompleted As frmValeTroca_VerPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event recebimento_pedidoCompleted As recebimento_pedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransfencias_efetivar_saida_provisorioCompleted As frmTransfencias_efetivar_saida_provisorioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransfencias_efetivar_entrada_provisorioCompleted As frmTransfencias_efetivar_entrada_provisorioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransferencia_Estoque_Origem_DestinoCompleted As frmTransferencia_Estoque_Origem_DestinoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransfenciaIncluir_EfetivarCompleted As frmTransfenciaIncluir_EfetivarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransfenciaEstoqueLojas_SalvarCompleted As frmTransfenciaEstoqueLojas_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransferenciaAuto_ExcluirCompleted As frmTransferenciaAuto_ExcluirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransferecnaiAuto_GerarCompleted As frmTransferecnaiAuto_GerarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransferencia_Bloqueio_LojaCompleted As frmTransferencia_Bloqueio_LojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransfenciaEstoqueLojasMultiplo_SalvarCompleted As frmTransfenciaEstoqueLojasMultiplo_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmTransferenciaQuantidadeTransferidaCompleted As frmTransferenciaQuantidadeTransferidaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMetasLojas_SalvarCompleted As frmMetasLojas_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaMovimentoManutencao_ICompleted As frmVendaMovimentoManutencao_ICompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaMovimentoManutencao_UCompleted As frmVendaMovimentoManutencao_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaMovimentoStatus_UCompleted As frmVendaMovimentoStatus_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoStatus_UCompleted As frmVendaPagtoStatus_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendedoresManutencao_GravaICompleted As frmVendedoresManutencao_GravaICompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendedoresManutencao_GravaUCompleted As frmVendedoresManutencao_GravaUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendedoresStatus_UCompleted As frmVendedoresStatus_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmfrmAutorizacaoDesconto_AprovacaoCompleted As frmfrmAutorizacaoDesconto_AprovacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDesconto_verifica_solicitacao_cadastradaCompleted As frmDesconto_verifica_solicitacao_cadastradaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDesconto_valida_codigoCompleted As frmDesconto_valida_codigoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMetasVendedores_SalvarCompleted As frmMetasVendedores_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoParcelas_GravaCompleted As frmVendaPagtoParcelas_GravaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoConciliaConta_GravaCompleted As frmVendaPagtoConciliaConta_GravaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoParcelas_GravaLojaCompleted As frmVendaPagtoParcelas_GravaLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoManutencao_GravaINovoCompleted As frmVendaPagtoManutencao_GravaINovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoManutencao_GravaUNovoCompleted As frmVendaPagtoManutencao_GravaUNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendedoresGrupoAtualizaCompleted As frmVendedoresGrupoAtualizaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVendaPagtoParcelasLoja_ExcluirCompleted As frmVendaPagtoParcelasLoja_ExcluirCompletedEventHandler
    
    '''<remarks/>
    Public Event dsVendasNappCompleted As dsVendasNappCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCadastros_loja_resumo_todasCompleted As dsCadastros_loja_resumo_todasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCadastros_loja_resumo_ativasCompleted As dsCadastros_loja_resumo_ativasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCadastros_loja_resumo_ativasretaguardaCompleted As dsCadastros_loja_resumo_ativasretaguardaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCadastros_Verifica_PrefixoCompleted As dsCadastros_Verifica_PrefixoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_operacoes_vendaCompleted As dsCaixa_operacoes_vendaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_operacoes_vendaEXCompleted As dsCaixa_operacoes_vendaEXCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_pedido_loja_abertoCompleted As dsCaixa_pedido_loja_abertoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_caixa_produtos_e_clienteCompleted As dsCaixa_caixa_produtos_e_clienteCompletedEventHandler
    
    '''<remarks/>
    Public Event transferir_caixaCompleted As transferir_caixaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_CancelarVendaCompleted As dsCaixa_CancelarVendaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCaixa_operacoes_venda_pagamentoCompleted As dsCaixa_operacoes_venda_pagamentoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCompra_pedcompra_recebecabec_pedcompraCompleted As dsCompra_pedcompra_recebecabec_pedcompraCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCompra_pedcompra_consulta_filtros_novoCompleted As dsCompra_pedcompra_consulta_filtros_novoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCompra_Atualizar_Valor_RecebidoCompleted As dsCompra_Atualizar_Valor_RecebidoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_EvroviaCompleted As dsConsultas_EvroviaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_EvroviaGrupoCompleted As dsConsultas_EvroviaGrupoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_TitulosCCCompleted As dsConsultas_TitulosCCCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsulta_saldos_contas_correntesCompleted As dsConsulta_saldos_contas_correntesCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_GarroriaCompleted As dsConsultas_GarroriaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_OpenCompleted As dsConsultas_OpenCompletedEventHandler
    
    '''<remarks/>
    Public Event dsEntradasSaidasCC_DetalhadoCompleted As dsEntradasSaidasCC_DetalhadoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_ExtratoProdutoCompleted As dsConsultas_ExtratoProdutoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsConsultas_EvolucaoEstoqueVendasSemestralCompleted As dsConsultas_EvolucaoEstoqueVendasSemestralCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_agrupado_loja_marca_grupo_base_zeroCompleted As dsCR_agrupado_loja_marca_grupo_base_zeroCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_agrupado_loja_marca_grupoCompleted As dsCR_agrupado_loja_marca_grupoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_Estoque_Geral_CompletoCompleted As dsCR_Estoque_Geral_CompletoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompleted As dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_melhores_modelos_todos_filtrosCompleted As dsCR_melhores_modelos_todos_filtrosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_vendas_comparativo_semestralCompleted As dsCR_vendas_comparativo_semestralCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_giro_recebido_vendidoCompleted As dsCR_giro_recebido_vendidoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_giro_recebido_vendido_agrupado_corCompleted As dsCR_giro_recebido_vendido_agrupado_corCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_compras_grafico_guia_data_compra_entregaCompleted As dsCR_compras_grafico_guia_data_compra_entregaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompleted As dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_estoque_vendas_pedidoCompleted As dsCR_estoque_vendas_pedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_vendas_dia_semanaCompleted As dsCR_vendas_dia_semanaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_horario_picoCompleted As dsCR_horario_picoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_datas_recebimento_estoque_geralCompleted As dsCR_datas_recebimento_estoque_geralCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_vendas_loja_anoCompleted As dsCR_vendas_loja_anoCompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_vendas_lojaPACompleted As dsCR_vendas_lojaPACompletedEventHandler
    
    '''<remarks/>
    Public Event dsCR_vendas_lojaTMCompleted As dsCR_vendas_lojaTMCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_carrega_detalhes_lojaCompleted As frmConciliacao_carrega_detalhes_lojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_ApagarArquivoCompleted As frmConciliacao_ApagarArquivoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_RetirarConciliacaoCompleted As frmConciliacao_RetirarConciliacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacaoBaixaAutomaticaCompararCompleted As frmConciliacaoBaixaAutomaticaCompararCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_CodigosEstabelecimentosCompleted As frmConciliacao_CodigosEstabelecimentosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCR_GraficoComparativo_FiltrarCompleted As frmCR_GraficoComparativo_FiltrarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCR_VendasVendedor_VendasListaCompleted As frmCR_VendasVendedor_VendasListaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAgruparEnvios_SalvarCompleted As frmAgruparEnvios_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDefeitoFornecedorIncluir_EfetivarCompleted As frmDefeitoFornecedorIncluir_EfetivarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDefeitoIncluir_EfetivarCompleted As frmDefeitoIncluir_EfetivarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDefeitoDevolverLojaCompleted As frmDefeitoDevolverLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDefeitoFornecedorIncluir_EfetivarNovoCompleted As frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDefeito_DesmembrarCompleted As frmDefeito_DesmembrarCompletedEventHandler
    
    '''<remarks/>
    Public Event dsDRE_carregar_iniciaisCompleted As dsDRE_carregar_iniciaisCompletedEventHandler
    
    '''<remarks/>
    Public Event dsDRE_carregar_valoresCompleted As dsDRE_carregar_valoresCompletedEventHandler
    
    '''<remarks/>
    Public Event dsDRE_configurarCompleted As dsDRE_configurarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDigitalFuncionario_CodigoTipoFotoCompleted As frmDigitalFuncionario_CodigoTipoFotoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmDigital_ManutencaoFotos_FTPCompleted As frmDigital_ManutencaoFotos_FTPCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPagamenosLojaEditarCompleted As frmPagamenosLojaEditarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacaoEditarCompleted As frmConciliacaoEditarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacaoBaixaEstornaParcelaCompleted As frmConciliacaoBaixaEstornaParcelaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacaoBaixaEstornaParcelaNovoCompleted As frmConciliacaoBaixaEstornaParcelaNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncFeriadoIncluirCompleted As frmFuncFeriadoIncluirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncFeriadoLojaCompleted As frmFuncFeriadoLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncLancaHoraExtraCompleted As frmFuncLancaHoraExtraCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncHoraExtraManutencaoCompleted As frmFuncHoraExtraManutencaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaFechamentoVendasCompleted As frmFolhaFechamentoVendasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncLancamentoVerbaAutomaticaCompleted As frmFuncLancamentoVerbaAutomaticaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncLojaCompleted As frmFuncLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaConsultaHoraExtraCompleted As frmFolhaConsultaHoraExtraCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLancamentoValeCompleted As frmFolhaLancamentoValeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLancamentosReciboCompleted As frmFolhaLancamentosReciboCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLancamento13Completed As frmFolhaLancamento13CompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLancamentoDiferenca13Completed As frmFolhaLancamentoDiferenca13CompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaCarregaVerbasReciboCompleted As frmFolhaCarregaVerbasReciboCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaCarregaImpressaoReciboCompleted As frmFolhaCarregaImpressaoReciboCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLiberaBloqueiaImpressaoCompleted As frmFolhaLiberaBloqueiaImpressaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaCarregarListagemBancoCompleted As frmFolhaCarregarListagemBancoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaLiberarRecibosLojaCompleted As frmFolhaLiberarRecibosLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFolhaCarregaReciboImpressaoLojaCompleted As frmFolhaCarregaReciboImpressaoLojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmComissoesBasicoSalvarTodasCompleted As frmComissoesBasicoSalvarTodasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmComissoesTabelaPremioSalvarCompleted As frmComissoesTabelaPremioSalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmComissoesTabelaPremioSalvarTodasCompleted As frmComissoesTabelaPremioSalvarTodasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncListaCompleted As frmFuncListaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFichaFuncionario_carregarfichaCompleted As frmFichaFuncionario_carregarfichaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFichaFuncionario_SalvarCompleted As frmFichaFuncionario_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncionariosAniversariantesCompleted As frmFuncionariosAniversariantesCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCarregaPDGeral_AgrupadoCompleted As frmCarregaPDGeral_AgrupadoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmGraficoDespesasFuncioariosCompleted As frmGraficoDespesasFuncioariosCompletedEventHandler
    
    '''<remarks/>
    Public Event dsComissaoProdutoSelnerenCompleted As dsComissaoProdutoSelnerenCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncPD_Alterar_PAGO_ABERTOCompleted As frmFuncPD_Alterar_PAGO_ABERTOCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFundPD_Alterar_Verba_CPnotaCompleted As frmFundPD_Alterar_Verba_CPnotaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFuncionaroPD_ExcluirCompleted As frmFuncionaroPD_ExcluirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFornecedorMarcas_SalvarCompleted As frmFornecedorMarcas_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFornecedorManutencao_SalvarNovoCompleted As frmFornecedorManutencao_SalvarNovoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCarregarLote_LerProdutosCompleted As frmCarregarLote_LerProdutosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmInventario_LerProdutoCodigoCompleted As frmInventario_LerProdutoCodigoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmInventario_efetivar_inventario_UmModelo_ServidorCompleted As frmInventario_efetivar_inventario_UmModelo_ServidorCompletedEventHandler
    
    '''<remarks/>
    Public Event frmInventario_produtos_inventario_Servidor_com_marcaCompleted As frmInventario_produtos_inventario_Servidor_com_marcaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmInventario_efetivar_inventario_Servidor_marcaCompleted As frmInventario_efetivar_inventario_Servidor_marcaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmInventario_ArquivoCodigosCompleted As frmInventario_ArquivoCodigosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmGerenciarLicencas_GravaLocalCompleted As frmGerenciarLicencas_GravaLocalCompletedEventHandler
    
    '''<remarks/>
    Public Event frmGerenciarLicencas_grava_licenca_localCompleted As frmGerenciarLicencas_grava_licenca_localCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAtivaLoja_GravaLocalCompleted As frmAtivaLoja_GravaLocalCompletedEventHandler
    
    '''<remarks/>
    Public Event frmGerenciarLicencas_grava_local_aprovacaoCompleted As frmGerenciarLicencas_grava_local_aprovacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmLogConfigurar_SalvarCompleted As frmLogConfigurar_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioNovo_Gravar_ICompleted As frmUsuarioNovo_Gravar_ICompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioNovo_Gravar_UCompleted As frmUsuarioNovo_Gravar_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioSenha_Gravar_UCompleted As frmUsuarioSenha_Gravar_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioStatus_Gravar_UCompleted As frmUsuarioStatus_Gravar_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmControleAcessoPrincipal_salvarCompleted As frmControleAcessoPrincipal_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmControleAcessoCopiar_salvarCompleted As frmControleAcessoCopiar_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmControleAcessoOpcao_salvarCompleted As frmControleAcessoOpcao_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioRepresentante_Gravar_ICompleted As frmUsuarioRepresentante_Gravar_ICompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioRepresentanteSenha_Gravar_UCompleted As frmUsuarioRepresentanteSenha_Gravar_UCompletedEventHandler
    
    '''<remarks/>
    Public Event frmUsuarioRepresentante_MarcasCompleted As frmUsuarioRepresentante_MarcasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmControleAcessoLoja_salvarCompleted As frmControleAcessoLoja_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmScriptVelmerexCompleted As frmScriptVelmerexCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAcertarDatasIncidenciaCompleted As frmAcertarDatasIncidenciaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmVelmerexCriarCaixaCompleted As frmVelmerexCriarCaixaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmReindexarTodasTabelasCompleted As frmReindexarTodasTabelasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_InserirAlterarProdutoCompleted As frmMP_InserirAlterarProdutoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_EanOKCompleted As frmMP_EanOKCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_Estoque_GeralCompleted As frmMP_Estoque_GeralCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_Atualizacao_EstoqueCompleted As frmMP_Atualizacao_EstoqueCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_ApagarProdutoCompleted As frmMP_ApagarProdutoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_LojasUsarEstoqueCompleted As frmMP_LojasUsarEstoqueCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_GravarPedidoCompleted As frmMP_GravarPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_ValidarDadosPedidoCompleted As frmMP_ValidarDadosPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_EstoqueParaPedidoCompleted As frmMP_EstoqueParaPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_EstoqueParaPedidoPendenteCompleted As frmMP_EstoqueParaPedidoPendenteCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_PedidoMudaStatusCompleted As frmMP_PedidoMudaStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_Carrega_Pedidos_LojaCompleted As frmMP_Carrega_Pedidos_LojaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompleted As frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_AceitarGerarTransferenciaCompleted As frmMP_AceitarGerarTransferenciaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_ApagarTransferenciaVinculadaCompleted As frmMP_ApagarTransferenciaVinculadaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_RecebimentoTransferenciaVirtualCompleted As frmMP_RecebimentoTransferenciaVirtualCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarEmissaoNFECompleted As frmMP_CarregarEmissaoNFECompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_NotaSalvarCompleted As frmMP_NotaSalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CorrigirProdutoPedidoCompleted As frmMP_CorrigirProdutoPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarDevolucaoCompleted As frmMP_CarregarDevolucaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_NotaEntradaSalvarCompleted As frmMP_NotaEntradaSalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_GerarPedidoTrocaCompleted As frmMP_GerarPedidoTrocaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_ReiniciarTrocaCompleted As frmMP_ReiniciarTrocaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_AlteraStatusNFeEmitidaCompletaCompleted As frmMP_AlteraStatusNFeEmitidaCompletaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CanalLogoAtualizaCompleted As frmMP_CanalLogoAtualizaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarNotasEmitidasCompleted As frmMP_CarregarNotasEmitidasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_IncluirAtualizarExcluirTabelaPrecosCompleted As frmMP_IncluirAtualizarExcluirTabelaPrecosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_VincularPedidoNFeCompleted As frmMP_VincularPedidoNFeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_AtualizarRastreioCompleted As frmMP_AtualizarRastreioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarCodigoRastreioCompleted As frmMP_CarregarCodigoRastreioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarLinksFotoPedidoCompleted As frmMP_CarregarLinksFotoPedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_Atualizacao_PrecoPadraoCompleted As frmMP_Atualizacao_PrecoPadraoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarDanfeEtiquetaCompleted As frmMP_CarregarDanfeEtiquetaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_InserirBloco64NFECompleted As frmMP_InserirBloco64NFECompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_CarregarNFE_para_IntegracaoCompleted As frmMP_CarregarNFE_para_IntegracaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMP_VincularPedidoNFe_VelmerexCompleted As frmMP_VincularPedidoNFe_VelmerexCompletedEventHandler
    
    '''<remarks/>
    Public Event dsNFE_carreganotaCompleted As dsNFE_carreganotaCompletedEventHandler
    
    '''<remarks/>
    Public Event dsNFE_fornecedor_partenomeCompleted As dsNFE_fornecedor_partenomeCompletedEventHandler
    
    '''<remarks/>
    Public Event dsNFE_numero_notaCompleted As dsNFE_numero_notaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_NotaSalvarCompleted As frmNFE_NotaSalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_NotaSalvar_SemNumeracaoCompleted As frmNFE_NotaSalvar_SemNumeracaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_NfeGravarXMLRecebimentoCompleted As frmNFE_NfeGravarXMLRecebimentoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_ComplementoICMS_SalvarCompleted As frmNFE_ComplementoICMS_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_AjsuteImpostosCompleted As frmNFE_AjsuteImpostosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_CapturarXML_DataSetCompleted As frmNFE_CapturarXML_DataSetCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_NfeGravarXMLRecebimento_DataSetCompleted As frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEventHandler
    
    '''<remarks/>
    Public Event frmNFE_AjsuteValorNotaVelmerexCompleted As frmNFE_AjsuteValorNotaVelmerexCompletedEventHandler
    
    '''<remarks/>
    Public Event testar_conexaoCompleted As testar_conexaoCompletedEventHandler
    
    '''<remarks/>
    Public Event atualiza_versao_sistemaCompleted As atualiza_versao_sistemaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPrincipal_validar_usuario_acessoCompleted As frmPrincipal_validar_usuario_acessoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMenuPersonalizado_SalvarCompleted As frmMenuPersonalizado_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMenuPersonalizado_ExcluirCompleted As frmMenuPersonalizado_ExcluirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMenuPersonalizado_AtribuirCompleted As frmMenuPersonalizado_AtribuirCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPRMarcaCategoria_carregarpromocoesCompleted As frmPRMarcaCategoria_carregarpromocoesCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_SalvarTipo1Completed As frmPR_SalvarTipo1CompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_SalvarTipo2Completed As frmPR_SalvarTipo2CompletedEventHandler
    
    '''<remarks/>
    Public Event frmPRBrinde_carregarpromocoesCompleted As frmPRBrinde_carregarpromocoesCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_SalvarTipo2BrindeCompleted As frmPR_SalvarTipo2BrindeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_aprovarpromocaoCompleted As frmPR_aprovarpromocaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_cancelarpromocaoCompleted As frmPR_cancelarpromocaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_aprovarpromocaobrindeCompleted As frmPR_aprovarpromocaobrindeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_cancelarpromocaobrindeCompleted As frmPR_cancelarpromocaobrindeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPR_criarcopiapromocaoCompleted As frmPR_criarcopiapromocaoCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padrao_stringCompleted As carrega_cadastro_padrao_stringCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padraoCompleted As carrega_cadastro_padraoCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padrao_2orderCompleted As carrega_cadastro_padrao_2orderCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padrao_intCompleted As carrega_cadastro_padrao_intCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padrao_int_2orderCompleted As carrega_cadastro_padrao_int_2orderCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_query_intCompleted As carrega_cadastro_query_intCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_queryCompleted As carrega_cadastro_queryCompletedEventHandler
    
    '''<remarks/>
    Public Event web_incluir_registroCompleted As web_incluir_registroCompletedEventHandler
    
    '''<remarks/>
    Public Event web_alterar_registroCompleted As web_alterar_registroCompletedEventHandler
    
    '''<remarks/>
    Public Event web_excluir_registroCompleted As web_excluir_registroCompletedEventHandler
    
    '''<remarks/>
    Public Event web_move_cima_baixo_devCompleted As web_move_cima_baixo_devCompletedEventHandler
    
    '''<remarks/>
    Public Event verifica_modelo_utilizadoCompleted As verifica_modelo_utilizadoCompletedEventHandler
    
    '''<remarks/>
    Public Event verifica_produto_utilizadoCompleted As verifica_produto_utilizadoCompletedEventHandler
    
    '''<remarks/>
    Public Event consultar_estoqueCompleted As consultar_estoqueCompletedEventHandler
    
    '''<remarks/>
    Public Event verifica_produto_utilizado_listaCompleted As verifica_produto_utilizado_listaCompletedEventHandler
    
    '''<remarks/>
    Public Event consultar_estoque_transferenciasCompleted As consultar_estoque_transferenciasCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_lista_tabelasCompleted As carrega_lista_tabelasCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_cadastro_padrao_camposCompleted As carrega_cadastro_padrao_camposCompletedEventHandler
    
    '''<remarks/>
    Public Event consultar_estoque_com_vendasCompleted As consultar_estoque_com_vendasCompletedEventHandler
    
    '''<remarks/>
    Public Event consultar_estoque_vendas_comprasCompleted As consultar_estoque_vendas_comprasCompletedEventHandler
    
    '''<remarks/>
    Public Event consultar_estoque_vendas_compras_agrupadoCompleted As consultar_estoque_vendas_compras_agrupadoCompletedEventHandler
    
    '''<remarks/>
    Public Event carrega_giro_modeloCompleted As carrega_giro_modeloCompletedEventHandler
    
    '''<remarks/>
    Public Event atualizar_tabelas_padraoCompleted As atualizar_tabelas_padraoCompletedEventHandler
    
    '''<remarks/>
    Public Event select_tabelas_padraoCompleted As select_tabelas_padraoCompletedEventHandler
    
    '''<remarks/>
    Public Event select_tabelas_padrao_unicaCompleted As select_tabelas_padrao_unicaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCadastroGradeTamanho_salvarCompleted As frmCadastroGradeTamanho_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCategoriasManutencao_IUCompleted As frmCategoriasManutencao_IUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmFormasPagamentoCompraManutencao_IUCompleted As frmFormasPagamentoCompraManutencao_IUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmLojasManutencao_IUCompleted As frmLojasManutencao_IUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmLojas_LogoCompleted As frmLojas_LogoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMarcasManutencao_IUCompleted As frmMarcasManutencao_IUCompletedEventHandler
    
    '''<remarks/>
    Public Event FrmMarcasRelacionarAutomaticoCompleted As FrmMarcasRelacionarAutomaticoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmOutrosParametrosComFTP_SalvarCompleted As frmOutrosParametrosComFTP_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmLojas_LetraCompleted As frmLojas_LetraCompletedEventHandler
    
    '''<remarks/>
    Public Event frmListagemCaixaImprimeFechamentoCompleted As frmListagemCaixaImprimeFechamentoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmListagemCaixaImprimeFechamentoEstacoesCompleted As frmListagemCaixaImprimeFechamentoEstacoesCompletedEventHandler
    
    '''<remarks/>
    Public Event frmListagemCaixaDetalhadoCompleted As frmListagemCaixaDetalhadoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmListagemCaixaDetalhadoEstacaoCompleted As frmListagemCaixaDetalhadoEstacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event corrigir_pagamento_vendaCompleted As corrigir_pagamento_vendaCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_SelectGerarCreditoCompleted As CB_SelectGerarCreditoCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_RegistrarLordaNorCompleted As CB_RegistrarLordaNorCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_ApagarLordaNorCompleted As CB_ApagarLordaNorCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_SelectAdministrarCompleted As CB_SelectAdministrarCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_RegistrarNovaMensagemCompleted As CB_RegistrarNovaMensagemCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_QtdSMSEnviadoCompleted As CB_QtdSMSEnviadoCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_MudarStatusVencidoCompleted As CB_MudarStatusVencidoCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_ConsultaGerencialCompleted As CB_ConsultaGerencialCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_QtdSMSEnviadoMesCorrenteCompleted As CB_QtdSMSEnviadoMesCorrenteCompletedEventHandler
    
    '''<remarks/>
    Public Event CB_ReativarCashbackCompleted As CB_ReativarCashbackCompletedEventHandler
    
    '''<remarks/>
    Public Event CDESC_GerarCupomCompleted As CDESC_GerarCupomCompletedEventHandler
    
    '''<remarks/>
    Public Event CDESC_RegistrarLordaNorCompleted As CDESC_RegistrarLordaNorCompletedEventHandler
    
    '''<remarks/>
    Public Event CDESC_CupomEmUsoCompleted As CDESC_CupomEmUsoCompletedEventHandler
    
    '''<remarks/>
    Public Event CDESC_CriarCupomCompleted As CDESC_CriarCupomCompletedEventHandler
    
    '''<remarks/>
    Public Event CDESC_ConsultaGerencialCompleted As CDESC_ConsultaGerencialCompletedEventHandler
    
    '''<remarks/>
    Public Event frmClientesCadastro_FiltrarCompleted As frmClientesCadastro_FiltrarCompletedEventHandler
    
    '''<remarks/>
    Public Event buscar_compras_clienteCompleted As buscar_compras_clienteCompletedEventHandler
    
    '''<remarks/>
    Public Event frmClientes_SalvarCadastroCompleted As frmClientes_SalvarCadastroCompletedEventHandler
    
    '''<remarks/>
    Public Event frmClientesPerfil_FiltrarCompleted As frmClientesPerfil_FiltrarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmClientes_VerificarCelularCadastradoCompleted As frmClientes_VerificarCelularCadastradoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmClientesCrediario_SalvarCadastroCompleted As frmClientesCrediario_SalvarCadastroCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredParametros_salvarCompleted As frmCredParametros_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredFaixaAcordoManutencao_IUCompleted As frmCredFaixaAcordoManutencao_IUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredGravarContratoCompleted As frmCredGravarContratoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredCarregaContratoCompletoCompleted As frmCredCarregaContratoCompletoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredCarregaContratosClienteCompleted As frmCredCarregaContratosClienteCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredCancelarContratoCompleted As frmCredCancelarContratoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredExcluirContratoCompleted As frmCredExcluirContratoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredCarregaContratosClienteParaAcordoCompleted As frmCredCarregaContratosClienteParaAcordoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredGravarContratoAcordoCompleted As frmCredGravarContratoAcordoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredAbrirParcelaCompleted As frmCredAbrirParcelaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredInserirChamadoCompleted As frmCredInserirChamadoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmParcelasDetalhado_ConsultaCompleted As frmParcelasDetalhado_ConsultaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmContratos_ConsultaAgrupadoCompleted As frmContratos_ConsultaAgrupadoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPosicaoGeralCrediarioCompleted As frmPosicaoGeralCrediarioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPosicaoGeralCrediarioPlanoCompleted As frmPosicaoGeralCrediarioPlanoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredConsultaResumoMensalCompleted As frmCredConsultaResumoMensalCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredRetirarTACCompleted As frmCredRetirarTACCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredBaixarParcelaCrediarioCompleted As frmCredBaixarParcelaCrediarioCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredInserirChamadoNegativacaoMassaCompleted As frmCredInserirChamadoNegativacaoMassaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCredRetornarDataPrimeiraCompraCompleted As frmCredRetornarDataPrimeiraCompraCompletedEventHandler
    
    '''<remarks/>
    Public Event BoaVistaConsultaRestricaoCompleted As BoaVistaConsultaRestricaoCompletedEventHandler
    
    '''<remarks/>
    Public Event BoaVistaConsultaScoreCompleted As BoaVistaConsultaScoreCompletedEventHandler
    
    '''<remarks/>
    Public Event novo_numero_pedidoCompleted As novo_numero_pedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event verifica_pedido_existeCompleted As verifica_pedido_existeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPedidosAjustaes_excluir_produtoCompleted As frmPedidosAjustaes_excluir_produtoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPedidoCompra_salvarCompleted As frmPedidoCompra_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraQuantidadePedCompra_alterar_quantidadeCompleted As frmAlteraQuantidadePedCompra_alterar_quantidadeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmHistoricoRecebimentoDetalhe_estornar_marcadosCompleted As frmHistoricoRecebimentoDetalhe_estornar_marcadosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompleted As frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraQuantidadePedcompraAjustesCompleted As frmAlteraQuantidadePedcompraAjustesCompletedEventHandler
    
    '''<remarks/>
    Public Event frmMetasComprasLojas_SalvarCompleted As frmMetasComprasLojas_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmIncluirTamanhoPedidoMultiplo_salvarCompleted As frmIncluirTamanhoPedidoMultiplo_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAlteraQuantidadePedCompra_listaCompleted As frmAlteraQuantidadePedCompra_listaCompletedEventHandler
    
    '''<remarks/>
    Public Event frmAvisoLoja_salvarCompleted As frmAvisoLoja_salvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmComprasCarregPedidoCompletoCompleted As frmComprasCarregPedidoCompletoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmCotaComprador_SalvarCompleted As frmCotaComprador_SalvarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmPedidos_retorna_ultimo_pedidoCompleted As frmPedidos_retorna_ultimo_pedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event estorno_recebimento_sem_pedidoCompleted As estorno_recebimento_sem_pedidoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_Gravar_ArquivoCompleted As frmConciliacao_Gravar_ArquivoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_lojasCompleted As frmConciliacao_lojasCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_carregaconciliacaoCompleted As frmConciliacao_carregaconciliacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_relacionar_registrosCompleted As frmConciliacao_relacionar_registrosCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_associar_NSUCompleted As frmConciliacao_associar_NSUCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_conciliarCompleted As frmConciliacao_conciliarCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_atualiza_cabec_arquivoCompleted As frmConciliacao_atualiza_cabec_arquivoCompletedEventHandler
    
    '''<remarks/>
    Public Event corrigir_pagamento_conciliacaoCompleted As corrigir_pagamento_conciliacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event agrupar_financeiro_conciliacaoCompleted As agrupar_financeiro_conciliacaoCompletedEventHandler
    
    '''<remarks/>
    Public Event frmConciliacao_acertar_status_transacaoCompleted As frmConciliacao_acertar_status_transacaoCompletedEventHandler
    
End Class
