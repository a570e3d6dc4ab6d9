Option Strict Off
Option Explicit On

' Completed-event delegates and the completion arguments that the proxy ServiceNVRetaguarda names but no file holds.

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub agrupar_financeiro_conciliacaoCompletedEventHandler(ByVal sender As Object, ByVal e As agrupar_financeiro_conciliacaoCompletedEventArgs)
''' <summary>
''' A handler for this delegate takes the sender as Object and the completion data as a typed
''' parameter. One method can therefore be wired to the matching event on several client instances
''' and tell them apart by sender. GeneratedCodeAttribute marks the declaration as
''' System.Web.Services tool output, so hand edits here are lost if the client is generated again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub atualiza_versao_sistemaCompletedEventHandler(ByVal sender As Object, ByVal e As atualiza_versao_sistemaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub atualizar_tabelas_padraoCompletedEventHandler(ByVal sender As Object, ByVal e As atualizar_tabelas_padraoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub BoaVistaConsultaRestricaoCompletedEventHandler(ByVal sender As Object, ByVal e As BoaVistaConsultaRestricaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub BoaVistaConsultaScoreCompletedEventHandler(ByVal sender As Object, ByVal e As BoaVistaConsultaScoreCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub buscar_compras_clienteCompletedEventHandler(ByVal sender As Object, ByVal e As buscar_compras_clienteCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padrao_2orderCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padrao_2orderCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padrao_camposCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padrao_camposCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padrao_int_2orderCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padrao_int_2orderCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padrao_intCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padrao_intCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padrao_stringCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padrao_stringCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_padraoCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_padraoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_query_intCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_query_intCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_cadastro_queryCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_cadastro_queryCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_giro_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_giro_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carrega_lista_tabelasCompletedEventHandler(ByVal sender As Object, ByVal e As carrega_lista_tabelasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub carregar_tabelas_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As carregar_tabelas_ServidorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_ApagarLordaNorCompletedEventHandler(ByVal sender As Object, ByVal e As CB_ApagarLordaNorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_ConsultaGerencialCompletedEventHandler(ByVal sender As Object, ByVal e As CB_ConsultaGerencialCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_MudarStatusVencidoCompletedEventHandler(ByVal sender As Object, ByVal e As CB_MudarStatusVencidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_QtdSMSEnviadoCompletedEventHandler(ByVal sender As Object, ByVal e As CB_QtdSMSEnviadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_QtdSMSEnviadoMesCorrenteCompletedEventHandler(ByVal sender As Object, ByVal e As CB_QtdSMSEnviadoMesCorrenteCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_ReativarCashbackCompletedEventHandler(ByVal sender As Object, ByVal e As CB_ReativarCashbackCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_RegistrarLordaNorCompletedEventHandler(ByVal sender As Object, ByVal e As CB_RegistrarLordaNorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_RegistrarNovaMensagemCompletedEventHandler(ByVal sender As Object, ByVal e As CB_RegistrarNovaMensagemCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_SelectAdministrarCompletedEventHandler(ByVal sender As Object, ByVal e As CB_SelectAdministrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CB_SelectGerarCreditoCompletedEventHandler(ByVal sender As Object, ByVal e As CB_SelectGerarCreditoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CDESC_ConsultaGerencialCompletedEventHandler(ByVal sender As Object, ByVal e As CDESC_ConsultaGerencialCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CDESC_CriarCupomCompletedEventHandler(ByVal sender As Object, ByVal e As CDESC_CriarCupomCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CDESC_CupomEmUsoCompletedEventHandler(ByVal sender As Object, ByVal e As CDESC_CupomEmUsoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CDESC_GerarCupomCompletedEventHandler(ByVal sender As Object, ByVal e As CDESC_GerarCupomCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub CDESC_RegistrarLordaNorCompletedEventHandler(ByVal sender As Object, ByVal e As CDESC_RegistrarLordaNorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub consultar_estoque_com_vendasCompletedEventHandler(ByVal sender As Object, ByVal e As consultar_estoque_com_vendasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub consultar_estoque_transferenciasCompletedEventHandler(ByVal sender As Object, ByVal e As consultar_estoque_transferenciasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub consultar_estoque_vendas_compras_agrupadoCompletedEventHandler(ByVal sender As Object, ByVal e As consultar_estoque_vendas_compras_agrupadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub consultar_estoque_vendas_comprasCompletedEventHandler(ByVal sender As Object, ByVal e As consultar_estoque_vendas_comprasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub consultar_estoqueCompletedEventHandler(ByVal sender As Object, ByVal e As consultar_estoqueCompletedEventArgs)
''' <summary>
''' Handlers of this delegate receive corrigir_pagamento_conciliacaoCompletedEventArgs, defined
''' below. Inside the handler, test e.Error and e.Cancelled before reading e.Result, because reading
''' Result throws when either is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub corrigir_pagamento_conciliacaoCompletedEventHandler(ByVal sender As Object, ByVal e As corrigir_pagamento_conciliacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub corrigir_pagamento_vendaCompletedEventHandler(ByVal sender As Object, ByVal e As corrigir_pagamento_vendaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub deletar_tabelas_servidorCompletedEventHandler(ByVal sender As Object, ByVal e As deletar_tabelas_servidorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCadastros_loja_resumo_ativasCompletedEventHandler(ByVal sender As Object, ByVal e As dsCadastros_loja_resumo_ativasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCadastros_loja_resumo_ativasretaguardaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCadastros_loja_resumo_ativasretaguardaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCadastros_loja_resumo_todasCompletedEventHandler(ByVal sender As Object, ByVal e As dsCadastros_loja_resumo_todasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCadastros_Verifica_PrefixoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCadastros_Verifica_PrefixoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_caixa_produtos_e_clienteCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_caixa_produtos_e_clienteCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_CancelarVendaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_CancelarVendaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_operacoes_venda_pagamentoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_operacoes_venda_pagamentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_operacoes_vendaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_operacoes_vendaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_operacoes_vendaEXCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_operacoes_vendaEXCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCaixa_pedido_loja_abertoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCaixa_pedido_loja_abertoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsComissaoProdutoSelnerenCompletedEventHandler(ByVal sender As Object, ByVal e As dsComissaoProdutoSelnerenCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsComissoesPremiosCompletedEventHandler(ByVal sender As Object, ByVal e As dsComissoesPremiosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsComissoesPremiosEvolucaoCompletedEventHandler(ByVal sender As Object, ByVal e As dsComissoesPremiosEvolucaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsComissoesPremiosLojaCompletedEventHandler(ByVal sender As Object, ByVal e As dsComissoesPremiosLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCompra_Atualizar_Valor_RecebidoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCompra_Atualizar_Valor_RecebidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCompra_pedcompra_consulta_filtros_novoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCompra_pedcompra_consulta_filtros_novoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCompra_pedcompra_recebecabec_pedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsCompra_pedcompra_recebecabec_pedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsulta_saldos_contas_correntesCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsulta_saldos_contas_correntesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_EvolucaoEstoqueVendasSemestralCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_EvolucaoEstoqueVendasSemestralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_EvroviaCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_EvroviaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_EvroviaGrupoCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_EvroviaGrupoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_ExtratoProdutoCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_ExtratoProdutoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_GarroriaCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_GarroriaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_OpenCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_OpenCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsConsultas_TitulosCCCompletedEventHandler(ByVal sender As Object, ByVal e As dsConsultas_TitulosCCCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_agrupado_loja_marca_grupo_base_zeroCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_agrupado_loja_marca_grupo_base_zeroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_agrupado_loja_marca_grupoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_agrupado_loja_marca_grupoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_agrupado_vendedor_marca_tipo_grupo_categoriaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_compras_e_cotasCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_compras_e_cotasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_compras_grafico_guia_data_compra_entregaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_compras_grafico_guia_data_compra_entregaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_datas_recebimento_estoque_geralCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_datas_recebimento_estoque_geralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_Estoque_Geral_CompletoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_Estoque_Geral_CompletoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_Estoque_Geral_CompletoNovoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_Estoque_Geral_CompletoNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_Estoque_Movimentacao_MarcaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_Estoque_Movimentacao_MarcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_estoque_por_marca_atualizar_receber_variaslojasCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_estoque_por_marca_atualizar_receber_variaslojasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_estoque_por_marca_atualizar_receberCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_estoque_por_marca_atualizar_receberCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_estoque_por_marca_atualizar_vendas_variaslojasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_estoque_vendas_pedidoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_estoque_vendas_pedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_EstoquePassadoTeoricoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_EstoquePassadoTeoricoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_EstoquePassadoTeoricoPadraoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_EstoquePassadoTeoricoPadraoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_giro_recebido_vendido_agrupado_corCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_giro_recebido_vendido_agrupado_corCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_giro_recebido_vendidoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_giro_recebido_vendidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_horario_picoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_horario_picoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_melhores_modelos_todos_filtrosCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_melhores_modelos_todos_filtrosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_vendas_comparativo_semestralCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_vendas_comparativo_semestralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_vendas_dia_semanaCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_vendas_dia_semanaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_vendas_loja_anoCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_vendas_loja_anoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_vendas_lojaPACompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_vendas_lojaPACompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsCR_vendas_lojaTMCompletedEventHandler(ByVal sender As Object, ByVal e As dsCR_vendas_lojaTMCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsDefeito_defeito_filtrosCompletedEventHandler(ByVal sender As Object, ByVal e As dsDefeito_defeito_filtrosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsDRE_carregar_iniciaisCompletedEventHandler(ByVal sender As Object, ByVal e As dsDRE_carregar_iniciaisCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsDRE_carregar_valoresCompletedEventHandler(ByVal sender As Object, ByVal e As dsDRE_carregar_valoresCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsDRE_configurarCompletedEventHandler(ByVal sender As Object, ByVal e As dsDRE_configurarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEntradasSaidasCC_DetalhadoCompletedEventHandler(ByVal sender As Object, ByVal e As dsEntradasSaidasCC_DetalhadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_consulta_recebimentos_pelo_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_consulta_recebimentos_pelo_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_consulta_recebimentosCompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_consulta_recebimentosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_estoque_transferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_estoque_transferenciaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_exportar_estoque2CompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_exportar_estoque2CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_exportar_estoque3CompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_exportar_estoque3CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsEstoque_exportar_estoqueCompletedEventHandler(ByVal sender As Object, ByVal e As dsEstoque_exportar_estoqueCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFinanceiro_acompanhamento_dravevexCompletedEventHandler(ByVal sender As Object, ByVal e As dsFinanceiro_acompanhamento_dravevexCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFinanceiro_carregar_spedCompletedEventHandler(ByVal sender As Object, ByVal e As dsFinanceiro_carregar_spedCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFinanceiro_consulta_conciliacaoCompletedEventHandler(ByVal sender As Object, ByVal e As dsFinanceiro_consulta_conciliacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFinanceiro_previsao_pedidos_mes_saldoCompletedEventHandler(ByVal sender As Object, ByVal e As dsFinanceiro_previsao_pedidos_mes_saldoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFinanceiro_previsao_pedidosCompletedEventHandler(ByVal sender As Object, ByVal e As dsFinanceiro_previsao_pedidosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFornecedor_fornecedor_indefinidoCompletedEventHandler(ByVal sender As Object, ByVal e As dsFornecedor_fornecedor_indefinidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFornecedor_fornecedor_partenome_pedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsFornecedor_fornecedor_partenome_pedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFornecedor_fornecedor_partenomeCompletedEventHandler(ByVal sender As Object, ByVal e As dsFornecedor_fornecedor_partenomeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsFornecedor_fornecedor_resumoCompletedEventHandler(ByVal sender As Object, ByVal e As dsFornecedor_fornecedor_resumoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsImpPedidoCompra_pedido_item_fotoCompletedEventHandler(ByVal sender As Object, ByVal e As dsImpPedidoCompra_pedido_item_fotoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsInventario_modelos_com_estoque_marcaCompletedEventHandler(ByVal sender As Object, ByVal e As dsInventario_modelos_com_estoque_marcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsInventario_modelos_com_estoqueCompletedEventHandler(ByVal sender As Object, ByVal e As dsInventario_modelos_com_estoqueCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsInventario_sortido_produtosCompletedEventHandler(ByVal sender As Object, ByVal e As dsInventario_sortido_produtosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsInventario_sortidoCompletedEventHandler(ByVal sender As Object, ByVal e As dsInventario_sortidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsLogin_usuario_acesso_configurar_opcaoCompletedEventHandler(ByVal sender As Object, ByVal e As dsLogin_usuario_acesso_configurar_opcaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsLogin_usuario_acesso_configurar_principalCompletedEventHandler(ByVal sender As Object, ByVal e As dsLogin_usuario_acesso_configurar_principalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsNFE_carrega_cor_tamanho_produtoCompletedEventHandler(ByVal sender As Object, ByVal e As dsNFE_carrega_cor_tamanho_produtoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsNFE_carreganotaCompletedEventHandler(ByVal sender As Object, ByVal e As dsNFE_carreganotaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsNFE_fornecedor_partenomeCompletedEventHandler(ByVal sender As Object, ByVal e As dsNFE_fornecedor_partenomeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsNFE_NotasEmitidasSpedCompletedEventHandler(ByVal sender As Object, ByVal e As dsNFE_NotasEmitidasSpedCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsNFE_numero_notaCompletedEventHandler(ByVal sender As Object, ByVal e As dsNFE_numero_notaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_consulta_cnota_codigoCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_consulta_cnota_codigoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_consulta_cnota_filtrosCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_consulta_cnota_filtrosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_consulta_cnota_pedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_consulta_cnota_pedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_consulta_pedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_consulta_pedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_consulta_titulo_aberto_pagoCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_consulta_titulo_aberto_pagoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_despesas_acumuladas_centro_varios_fornecedorCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_despesas_acumuladas_centro_varios_fornecedorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_despesas_acumuladas_centro_variosCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_despesas_acumuladas_centro_variosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_DuplicidadeNFCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_DuplicidadeNFCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_extrato_cc_subgrupoCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_extrato_cc_subgrupoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_grafico_lojasCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_grafico_lojasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_verifica_titulos_pagosCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_verifica_titulos_pagosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_visao_anualCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_visao_anualCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_XMLCentroCustoCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_XMLCentroCustoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsPagar_XMLIncluirCNPJFornecedorCompletedEventHandler(ByVal sender As Object, ByVal e As dsPagar_XMLIncluirCNPJFornecedorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_atribuir_codbarrasCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_atribuir_codbarrasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_categoriaCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_categoriaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_gradeauxCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_gradeauxCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_codigoCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_codigoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_codmarcaCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_codmarcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_codpedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_codpedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_cor_aux_codmodeloCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_cor_aux_codmodeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_cor_codpedcompraCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_cor_codpedcompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_fornecedorCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_fornecedorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modelo_partedescricaoCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modelo_partedescricaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_produto_codmodeloCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_produto_codmodeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsProduto_produto_em_pedido_abertoCompletedEventHandler(ByVal sender As Object, ByVal e As dsProduto_produto_em_pedido_abertoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsSacolas_PainelCompletedEventHandler(ByVal sender As Object, ByVal e As dsSacolas_PainelCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsTransferencia_transferencia_incluir_variasCompletedEventHandler(ByVal sender As Object, ByVal e As dsTransferencia_transferencia_incluir_variasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsTransferencia_transferencia_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As dsTransferencia_transferencia_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsVenda_metas_loja_mes_anoCompletedEventHandler(ByVal sender As Object, ByVal e As dsVenda_metas_loja_mes_anoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsVenda_metas_vendedor_loja_mes_anoCompletedEventHandler(ByVal sender As Object, ByVal e As dsVenda_metas_vendedor_loja_mes_anoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsVendasNappCompletedEventHandler(ByVal sender As Object, ByVal e As dsVendasNappCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsVendaVistaPrazo_LojaEstacaoCompletedEventHandler(ByVal sender As Object, ByVal e As dsVendaVistaPrazo_LojaEstacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub dsVendaVistaPrazoCompletedEventHandler(ByVal sender As Object, ByVal e As dsVendaVistaPrazoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub estorno_recebimento_sem_pedidoCompletedEventHandler(ByVal sender As Object, ByVal e As estorno_recebimento_sem_pedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAcertarDatasIncidenciaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAcertarDatasIncidenciaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAgruparEnvios_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmAgruparEnvios_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraPrecoAtacado_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraPrecoAtacado_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraQuantidadePedCompra_alterar_quantidadeCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraQuantidadePedCompra_alterar_quantidadeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraQuantidadePedCompra_listaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraQuantidadePedCompra_listaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraQuantidadePedcompraAjustesCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraQuantidadePedcompraAjustesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraQuantidadeRecebidaPedcompra_alterar_quantidadeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlterarCor_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlterarCor_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlterarCusto_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlterarCusto_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlterarPontos_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlterarPontos_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAlteraUltimoRecebimento_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAlteraUltimoRecebimento_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtivaLoja_GravaLocalCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtivaLoja_GravaLocalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtribuirCodBarrasManutencao_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtribuirCodBarrasManutencao_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtribuirCodProprio_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtribuirCodProprio_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtribuirEAN_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtribuirEAN_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtribuirEAN_VerificarDuplicidadeCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtribuirEAN_VerificarDuplicidadeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAtribuirSKU_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmAtribuirSKU_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmAvisoLoja_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmAvisoLoja_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCadastroGradeTamanho_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCadastroGradeTamanho_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCarregaPDGeral_AgrupadoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCarregaPDGeral_AgrupadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCarregarLote_LerProdutosCompletedEventHandler(ByVal sender As Object, ByVal e As frmCarregarLote_LerProdutosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCategoriasManutencao_IUCompletedEventHandler(ByVal sender As Object, ByVal e As frmCategoriasManutencao_IUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmClientes_SalvarCadastroCompletedEventHandler(ByVal sender As Object, ByVal e As frmClientes_SalvarCadastroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmClientes_VerificarCelularCadastradoCompletedEventHandler(ByVal sender As Object, ByVal e As frmClientes_VerificarCelularCadastradoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmClientesCadastro_FiltrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmClientesCadastro_FiltrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmClientesCrediario_SalvarCadastroCompletedEventHandler(ByVal sender As Object, ByVal e As frmClientesCrediario_SalvarCadastroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmClientesPerfil_FiltrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmClientesPerfil_FiltrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmComissoesBasicoSalvarTodasCompletedEventHandler(ByVal sender As Object, ByVal e As frmComissoesBasicoSalvarTodasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmComissoesTabelaPremioSalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmComissoesTabelaPremioSalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmComissoesTabelaPremioSalvarTodasCompletedEventHandler(ByVal sender As Object, ByVal e As frmComissoesTabelaPremioSalvarTodasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmComprasCarregPedidoCompletoCompletedEventHandler(ByVal sender As Object, ByVal e As frmComprasCarregPedidoCompletoCompletedEventArgs)
''' <summary>
''' Here e.Result is a DataTable, as its args class below shows. A handler that only needs to know
''' whether the call failed can read e.Error alone and never touch Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_acertar_status_transacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_acertar_status_transacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_ApagarArquivoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_ApagarArquivoCompletedEventArgs)
''' <summary>
''' e.UserState returns the userState the args were built with. One handler can use it to match
''' several completions of this operation to the request that carried the same object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_associar_NSUCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_associar_NSUCompletedEventArgs)
''' <summary>
''' The args class below returns the same DataTable instance on every read of Result. Changes a
''' handler makes to that table are seen by any later reader of the same args object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_atualiza_cabec_arquivoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_atualiza_cabec_arquivoCompletedEventArgs)
''' <summary>
''' e.Result can be Nothing when the results array holds Nothing at index 0, so check for it before
''' binding or iterating rows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_carrega_arquivosCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_carrega_arquivosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_carrega_detalhes_lojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_carrega_detalhes_lojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_carregaconciliacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_carregaconciliacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_CodigosEstabelecimentosCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_CodigosEstabelecimentosCompletedEventArgs)
''' <summary>
''' When e.Cancelled is True, reading e.Result throws InvalidOperationException even if a table was
''' delivered. Handle a cancelled completion before any data access.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_conciliarCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_conciliarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_Gravar_ArquivoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_Gravar_ArquivoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_lojasCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_lojasCompletedEventArgs)
''' <summary>
''' The sender parameter is typed Object. Cast it back to a concrete type only if the handler needs
''' members of the instance that raised the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_relacionar_registrosCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_relacionar_registrosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacao_RetirarConciliacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacao_RetirarConciliacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacaoBaixaAutomaticaCompararCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacaoBaixaAutomaticaCompararCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacaoBaixaEstornaParcelaCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacaoBaixaEstornaParcelaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacaoBaixaEstornaParcelaNovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacaoBaixaEstornaParcelaNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConciliacaoEditarCompletedEventHandler(ByVal sender As Object, ByVal e As frmConciliacaoEditarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmConsultaPreco_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmConsultaPreco_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmContaCorrente_LancarCompletedEventHandler(ByVal sender As Object, ByVal e As frmContaCorrente_LancarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmContaCorrente_TransferirCompletedEventHandler(ByVal sender As Object, ByVal e As frmContaCorrente_TransferirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmContratos_ConsultaAgrupadoCompletedEventHandler(ByVal sender As Object, ByVal e As frmContratos_ConsultaAgrupadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmControleAcessoCopiar_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmControleAcessoCopiar_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmControleAcessoLoja_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmControleAcessoLoja_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmControleAcessoOpcao_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmControleAcessoOpcao_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmControleAcessoPrincipal_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmControleAcessoPrincipal_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCotaComprador_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCotaComprador_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_CentroCustoManutencao_UINovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_CentroCustoManutencao_UINovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_CentroCustoRateio_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_CentroCustoRateio_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_GrupoManutencao_UICompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_GrupoManutencao_UICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_SubgrupoManutencao_UICompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_SubgrupoManutencao_UICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_TituloAlterarCCPrevistaMarcadosCompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_TituloAlterarCCPrevistaMarcadosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_TituloAlterarLocalMarcadosCompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_TituloAlterarLocalMarcadosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCP_TituloEditarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCP_TituloEditarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCR_GraficoComparativo_FiltrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCR_GraficoComparativo_FiltrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCR_VendasVendedor_VendasListaCompletedEventHandler(ByVal sender As Object, ByVal e As frmCR_VendasVendedor_VendasListaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredAbrirParcelaCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredAbrirParcelaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredBaixarParcelaCrediarioCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredBaixarParcelaCrediarioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredCancelarContratoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredCancelarContratoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredCarregaContratoCompletoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredCarregaContratoCompletoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredCarregaContratosClienteCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredCarregaContratosClienteCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredCarregaContratosClienteParaAcordoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredCarregaContratosClienteParaAcordoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredConsultaResumoMensalCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredConsultaResumoMensalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredExcluirContratoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredExcluirContratoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredFaixaAcordoManutencao_IUCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredFaixaAcordoManutencao_IUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredGravarContratoAcordoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredGravarContratoAcordoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredGravarContratoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredGravarContratoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredInserirChamadoCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredInserirChamadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredInserirChamadoNegativacaoMassaCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredInserirChamadoNegativacaoMassaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredParametros_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredParametros_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredRetirarTACCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredRetirarTACCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmCredRetornarDataPrimeiraCompraCompletedEventHandler(ByVal sender As Object, ByVal e As frmCredRetornarDataPrimeiraCompraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDefeito_DesmembrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmDefeito_DesmembrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDefeitoDevolverLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmDefeitoDevolverLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDefeitoFornecedorIncluir_EfetivarCompletedEventHandler(ByVal sender As Object, ByVal e As frmDefeitoFornecedorIncluir_EfetivarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmDefeitoFornecedorIncluir_EfetivarNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDefeitoIncluir_EfetivarCompletedEventHandler(ByVal sender As Object, ByVal e As frmDefeitoIncluir_EfetivarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDesconto_valida_codigoCompletedEventHandler(ByVal sender As Object, ByVal e As frmDesconto_valida_codigoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDesconto_verifica_solicitacao_cadastradaCompletedEventHandler(ByVal sender As Object, ByVal e As frmDesconto_verifica_solicitacao_cadastradaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDigital_ManutencaoFotos_FTPCompletedEventHandler(ByVal sender As Object, ByVal e As frmDigital_ManutencaoFotos_FTPCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmDigitalFuncionario_CodigoTipoFotoCompletedEventHandler(ByVal sender As Object, ByVal e As frmDigitalFuncionario_CodigoTipoFotoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFichaFuncionario_carregarfichaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFichaFuncionario_carregarfichaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFichaFuncionario_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmFichaFuncionario_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaCarregaImpressaoReciboCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaCarregaImpressaoReciboCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaCarregaReciboImpressaoLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaCarregaReciboImpressaoLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaCarregarListagemBancoCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaCarregarListagemBancoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaCarregaVerbasReciboCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaCarregaVerbasReciboCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaConsultaHoraExtraCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaConsultaHoraExtraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaFechamentoVendasCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaFechamentoVendasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLancamento13CompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLancamento13CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLancamentoDiferenca13CompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLancamentoDiferenca13CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLancamentosReciboCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLancamentosReciboCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLancamentoValeCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLancamentoValeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLiberaBloqueiaImpressaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLiberaBloqueiaImpressaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFolhaLiberarRecibosLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFolhaLiberarRecibosLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFormasPagamentoCompraManutencao_IUCompletedEventHandler(ByVal sender As Object, ByVal e As frmFormasPagamentoCompraManutencao_IUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFornecedorManutencao_SalvarNovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmFornecedorManutencao_SalvarNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFornecedorMarcas_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmFornecedorMarcas_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmfrmAutorizacaoDesconto_AprovacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmfrmAutorizacaoDesconto_AprovacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncFeriadoIncluirCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncFeriadoIncluirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncFeriadoLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncFeriadoLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncHoraExtraManutencaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncHoraExtraManutencaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncionariosAniversariantesCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncionariosAniversariantesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncionaroPD_ExcluirCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncionaroPD_ExcluirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncLancaHoraExtraCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncLancaHoraExtraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncLancamentoVerbaAutomaticaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncLancamentoVerbaAutomaticaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncListaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncListaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFuncPD_Alterar_PAGO_ABERTOCompletedEventHandler(ByVal sender As Object, ByVal e As frmFuncPD_Alterar_PAGO_ABERTOCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmFundPD_Alterar_Verba_CPnotaCompletedEventHandler(ByVal sender As Object, ByVal e As frmFundPD_Alterar_Verba_CPnotaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmGerenciarLicencas_grava_licenca_localCompletedEventHandler(ByVal sender As Object, ByVal e As frmGerenciarLicencas_grava_licenca_localCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmGerenciarLicencas_grava_local_aprovacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmGerenciarLicencas_grava_local_aprovacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmGerenciarLicencas_GravaLocalCompletedEventHandler(ByVal sender As Object, ByVal e As frmGerenciarLicencas_GravaLocalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmGraficoDespesasFuncioariosCompletedEventHandler(ByVal sender As Object, ByVal e As frmGraficoDespesasFuncioariosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmHistoricoRecebimentoDetalhe_estornar_marcadosCompletedEventHandler(ByVal sender As Object, ByVal e As frmHistoricoRecebimentoDetalhe_estornar_marcadosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmIncluirTamanhoPedidoMultiplo_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmIncluirTamanhoPedidoMultiplo_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmInventario_ArquivoCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As frmInventario_ArquivoCodigosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmInventario_efetivar_inventario_Servidor_marcaCompletedEventHandler(ByVal sender As Object, ByVal e As frmInventario_efetivar_inventario_Servidor_marcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmInventario_efetivar_inventario_UmModelo_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As frmInventario_efetivar_inventario_UmModelo_ServidorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmInventario_LerProdutoCodigoCompletedEventHandler(ByVal sender As Object, ByVal e As frmInventario_LerProdutoCodigoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmInventario_produtos_inventario_Servidor_com_marcaCompletedEventHandler(ByVal sender As Object, ByVal e As frmInventario_produtos_inventario_Servidor_com_marcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmListagemCaixaDetalhadoCompletedEventHandler(ByVal sender As Object, ByVal e As frmListagemCaixaDetalhadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmListagemCaixaDetalhadoEstacaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmListagemCaixaDetalhadoEstacaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmListagemCaixaImprimeFechamentoCompletedEventHandler(ByVal sender As Object, ByVal e As frmListagemCaixaImprimeFechamentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmListagemCaixaImprimeFechamentoEstacoesCompletedEventHandler(ByVal sender As Object, ByVal e As frmListagemCaixaImprimeFechamentoEstacoesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmLogConfigurar_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmLogConfigurar_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmLojas_LetraCompletedEventHandler(ByVal sender As Object, ByVal e As frmLojas_LetraCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmLojas_LogoCompletedEventHandler(ByVal sender As Object, ByVal e As frmLojas_LogoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmLojasManutencao_IUCompletedEventHandler(ByVal sender As Object, ByVal e As frmLojasManutencao_IUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMarcasManutencao_IUCompletedEventHandler(ByVal sender As Object, ByVal e As frmMarcasManutencao_IUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub FrmMarcasRelacionarAutomaticoCompletedEventHandler(ByVal sender As Object, ByVal e As FrmMarcasRelacionarAutomaticoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMenuPersonalizado_AtribuirCompletedEventHandler(ByVal sender As Object, ByVal e As frmMenuPersonalizado_AtribuirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMenuPersonalizado_ExcluirCompletedEventHandler(ByVal sender As Object, ByVal e As frmMenuPersonalizado_ExcluirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMenuPersonalizado_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMenuPersonalizado_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMetasComprasLojas_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMetasComprasLojas_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMetasLojas_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMetasLojas_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMetasVendedores_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMetasVendedores_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_ativa_inativa_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_ativa_inativa_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_CarregaBasicoCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_CarregaBasicoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_CarregaRelatorioFaltasNovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_CarregaRelatorioFaltasNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_excluir_modeloCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_excluir_modeloCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_excluir_modelocorCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_excluir_modelocorCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmModelos_excluir_tamanhoCompletedEventHandler(ByVal sender As Object, ByVal e As frmModelos_excluir_tamanhoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_AceitarGerarTransferenciaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_AceitarGerarTransferenciaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_AlteraStatusNFeEmitidaCompletaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_AlteraStatusNFeEmitidaCompletaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_ApagarProdutoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_ApagarProdutoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_ApagarTransferenciaVinculadaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_ApagarTransferenciaVinculadaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_Atualizacao_EstoqueCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_Atualizacao_EstoqueCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_Atualizacao_PrecoPadraoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_Atualizacao_PrecoPadraoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_AtualizarRastreioCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_AtualizarRastreioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CanalLogoAtualizaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CanalLogoAtualizaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_Carrega_Pedidos_Loja_Enviados_HojeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_Carrega_Pedidos_LojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_Carrega_Pedidos_LojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarCodigoRastreioCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarCodigoRastreioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarDanfeEtiquetaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarDanfeEtiquetaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarDevolucaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarDevolucaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarEmissaoNFECompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarEmissaoNFECompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarLinksFotoPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarLinksFotoPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarNFE_para_IntegracaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarNFE_para_IntegracaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CarregarNotasEmitidasCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CarregarNotasEmitidasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_CorrigirProdutoPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_CorrigirProdutoPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_EanOKCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_EanOKCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_Estoque_GeralCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_Estoque_GeralCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_EstoqueParaPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_EstoqueParaPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_EstoqueParaPedidoPendenteCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_EstoqueParaPedidoPendenteCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_GerarPedidoTrocaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_GerarPedidoTrocaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_GravarPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_GravarPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_IncluirAtualizarExcluirTabelaPrecosCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_IncluirAtualizarExcluirTabelaPrecosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_InserirAlterarProdutoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_InserirAlterarProdutoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_InserirBloco64NFECompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_InserirBloco64NFECompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_LojasUsarEstoqueCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_LojasUsarEstoqueCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_NotaEntradaSalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_NotaEntradaSalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_NotaSalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_NotaSalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_PedidoMudaStatusCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_PedidoMudaStatusCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_RecebimentoTransferenciaVirtualCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_RecebimentoTransferenciaVirtualCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_ReiniciarTrocaCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_ReiniciarTrocaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_ValidarDadosPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_ValidarDadosPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_VincularPedidoNFe_VelmerexCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_VincularPedidoNFe_VelmerexCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmMP_VincularPedidoNFeCompletedEventHandler(ByVal sender As Object, ByVal e As frmMP_VincularPedidoNFeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_AjsuteImpostosCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_AjsuteImpostosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_AjsuteValorNotaVelmerexCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_AjsuteValorNotaVelmerexCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_CapturarXML_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_CapturarXML_DataSetCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_ComplementoICMS_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_ComplementoICMS_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_NfeGravarXMLRecebimentoCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_NfeGravarXMLRecebimentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_NotaSalvar_SemNumeracaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_NotaSalvar_SemNumeracaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNFE_NotaSalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmNFE_NotaSalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNotas_AcertoNCMCompletedEventHandler(ByVal sender As Object, ByVal e As frmNotas_AcertoNCMCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNotas_Alterar_StatusConferencia_MultiploCompletedEventHandler(ByVal sender As Object, ByVal e As frmNotas_Alterar_StatusConferencia_MultiploCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNotasClonarLancamentoCompletedEventHandler(ByVal sender As Object, ByVal e As frmNotasClonarLancamentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNotasDuplicarAnoCompletedEventHandler(ByVal sender As Object, ByVal e As frmNotasDuplicarAnoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmNotasLancar_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmNotasLancar_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmOutrosParametrosComFTP_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmOutrosParametrosComFTP_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPagamenosLojaEditarCompletedEventHandler(ByVal sender As Object, ByVal e As frmPagamenosLojaEditarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmParcelasDetalhado_ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As frmParcelasDetalhado_ConsultaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPedidoCompra_salvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmPedidoCompra_salvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPedidos_retorna_ultimo_pedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPedidos_retorna_ultimo_pedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPedidosAjustaes_excluir_produtoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPedidosAjustaes_excluir_produtoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPontos_carregar_pontosCompletedEventHandler(ByVal sender As Object, ByVal e As frmPontos_carregar_pontosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPontos_produtos_limpar_marcaCompletedEventHandler(ByVal sender As Object, ByVal e As frmPontos_produtos_limpar_marcaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPontos_resgatarCompletedEventHandler(ByVal sender As Object, ByVal e As frmPontos_resgatarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPosicaoGeralCrediarioCompletedEventHandler(ByVal sender As Object, ByVal e As frmPosicaoGeralCrediarioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPosicaoGeralCrediarioPlanoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPosicaoGeralCrediarioPlanoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_aprovarpromocaobrindeCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_aprovarpromocaobrindeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_aprovarpromocaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_aprovarpromocaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_cancelarpromocaobrindeCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_cancelarpromocaobrindeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_cancelarpromocaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_cancelarpromocaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_criarcopiapromocaoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_criarcopiapromocaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_SalvarTipo1CompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_SalvarTipo1CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_SalvarTipo2BrindeCompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_SalvarTipo2BrindeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPR_SalvarTipo2CompletedEventHandler(ByVal sender As Object, ByVal e As frmPR_SalvarTipo2CompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPRBrinde_carregarpromocoesCompletedEventHandler(ByVal sender As Object, ByVal e As frmPRBrinde_carregarpromocoesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPrecoPorLoja_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmPrecoPorLoja_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPrecoPorLojaGeral_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmPrecoPorLojaGeral_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPrincipal_validar_usuario_acessoCompletedEventHandler(ByVal sender As Object, ByVal e As frmPrincipal_validar_usuario_acessoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmPRMarcaCategoria_carregarpromocoesCompletedEventHandler(ByVal sender As Object, ByVal e As frmPRMarcaCategoria_carregarpromocoesCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmProduto_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmProduto_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmProvisoesDuplicarAnoCompletedEventHandler(ByVal sender As Object, ByVal e As frmProvisoesDuplicarAnoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmProvisoesLancar_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmProvisoesLancar_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmReindexarTodasTabelasCompletedEventHandler(ByVal sender As Object, ByVal e As frmReindexarTodasTabelasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmScriptVelmerexCompletedEventHandler(ByVal sender As Object, ByVal e As frmScriptVelmerexCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTitulo_Pagar_Multiplo_ConfirmaCompletedEventHandler(ByVal sender As Object, ByVal e As frmTitulo_Pagar_Multiplo_ConfirmaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTitulo_Pagos_EstornoMultiploCompletedEventHandler(ByVal sender As Object, ByVal e As frmTitulo_Pagos_EstornoMultiploCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTitulos_Alterar_StatusConferencia_MultiploCompletedEventHandler(ByVal sender As Object, ByVal e As frmTitulos_Alterar_StatusConferencia_MultiploCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransfenciaEstoqueLojas_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransfenciaEstoqueLojas_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransfenciaEstoqueLojasMultiplo_SalvarCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransfenciaEstoqueLojasMultiplo_SalvarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransfenciaIncluir_EfetivarCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransfenciaIncluir_EfetivarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransfencias_efetivar_entrada_provisorioCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransfencias_efetivar_entrada_provisorioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransfencias_efetivar_saida_provisorioCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransfencias_efetivar_saida_provisorioCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransferecnaiAuto_GerarCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransferecnaiAuto_GerarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransferencia_Bloqueio_LojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransferencia_Bloqueio_LojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransferencia_Estoque_Origem_DestinoCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransferencia_Estoque_Origem_DestinoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransferenciaAuto_ExcluirCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransferenciaAuto_ExcluirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmTransferenciaQuantidadeTransferidaCompletedEventHandler(ByVal sender As Object, ByVal e As frmTransferenciaQuantidadeTransferidaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioNovo_Gravar_ICompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioNovo_Gravar_ICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioNovo_Gravar_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioNovo_Gravar_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioRepresentante_Gravar_ICompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioRepresentante_Gravar_ICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioRepresentante_MarcasCompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioRepresentante_MarcasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioRepresentanteSenha_Gravar_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioRepresentanteSenha_Gravar_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioSenha_Gravar_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioSenha_Gravar_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmUsuarioStatus_Gravar_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmUsuarioStatus_Gravar_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValePresente_cadastrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmValePresente_cadastrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValePresente_lancamentoCompletedEventHandler(ByVal sender As Object, ByVal e As frmValePresente_lancamentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValeTroca_alterastatusCompletedEventHandler(ByVal sender As Object, ByVal e As frmValeTroca_alterastatusCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValeTroca_cadastrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmValeTroca_cadastrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValeTroca_filtrarCompletedEventHandler(ByVal sender As Object, ByVal e As frmValeTroca_filtrarCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmValeTroca_VerPedidoCompletedEventHandler(ByVal sender As Object, ByVal e As frmValeTroca_VerPedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVelmerexCriarCaixaCompletedEventHandler(ByVal sender As Object, ByVal e As frmVelmerexCriarCaixaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaMovimentoManutencao_ICompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaMovimentoManutencao_ICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaMovimentoManutencao_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaMovimentoManutencao_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaMovimentoStatus_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaMovimentoStatus_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoConciliaConta_GravaCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoConciliaConta_GravaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoManutencao_GravaINovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoManutencao_GravaINovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoManutencao_GravaUNovoCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoManutencao_GravaUNovoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoParcelas_GravaCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoParcelas_GravaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoParcelas_GravaLojaCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoParcelas_GravaLojaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoParcelasLoja_ExcluirCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoParcelasLoja_ExcluirCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendaPagtoStatus_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendaPagtoStatus_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendedoresGrupoAtualizaCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendedoresGrupoAtualizaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendedoresManutencao_GravaICompletedEventHandler(ByVal sender As Object, ByVal e As frmVendedoresManutencao_GravaICompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendedoresManutencao_GravaUCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendedoresManutencao_GravaUCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub frmVendedoresStatus_UCompletedEventHandler(ByVal sender As Object, ByVal e As frmVendedoresStatus_UCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_chaves_acessoCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_chaves_acessoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_impostos_totalCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_impostos_totalCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_notasrecebidasCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_notasrecebidasCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_repositorioNFECompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_repositorioNFECompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_satemitido_semvendaCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_satemitido_semvendaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_satemitidoCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_satemitidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_satFinanceiroCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_satFinanceiroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeConsulta_satProdutosCompletedEventHandler(ByVal sender As Object, ByVal e As nfeConsulta_satProdutosCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeEntradasRecebimentoCompletedEventHandler(ByVal sender As Object, ByVal e As nfeEntradasRecebimentoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub nfeMarcasItensCompletedEventHandler(ByVal sender As Object, ByVal e As nfeMarcasItensCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub novo_numero_pedidoCompletedEventHandler(ByVal sender As Object, ByVal e As novo_numero_pedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub recebimento_pedidoCompletedEventHandler(ByVal sender As Object, ByVal e As recebimento_pedidoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub select_tabelas_padrao_unicaCompletedEventHandler(ByVal sender As Object, ByVal e As select_tabelas_padrao_unicaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub select_tabelas_padraoCompletedEventHandler(ByVal sender As Object, ByVal e As select_tabelas_padraoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub status_pagar_genericoCompletedEventHandler(ByVal sender As Object, ByVal e As status_pagar_genericoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub testar_conexaoCompletedEventHandler(ByVal sender As Object, ByVal e As testar_conexaoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub transferir_caixaCompletedEventHandler(ByVal sender As Object, ByVal e As transferir_caixaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub verifica_modelo_utilizadoCompletedEventHandler(ByVal sender As Object, ByVal e As verifica_modelo_utilizadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub verifica_pedido_existeCompletedEventHandler(ByVal sender As Object, ByVal e As verifica_pedido_existeCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub verifica_produto_utilizado_listaCompletedEventHandler(ByVal sender As Object, ByVal e As verifica_produto_utilizado_listaCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub verifica_produto_utilizadoCompletedEventHandler(ByVal sender As Object, ByVal e As verifica_produto_utilizadoCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub web_alterar_registroCompletedEventHandler(ByVal sender As Object, ByVal e As web_alterar_registroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub web_excluir_registroCompletedEventHandler(ByVal sender As Object, ByVal e As web_excluir_registroCompletedEventArgs)
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub web_incluir_registroCompletedEventHandler(ByVal sender As Object, ByVal e As web_incluir_registroCompletedEventArgs)
''' <summary>
''' Like the delegates above, this declares only a signature and holds no state. The matching
''' EventArgs type decides what data a handler can read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")> Public Delegate Sub web_move_cima_baixo_devCompletedEventHandler(ByVal sender As Object, ByVal e As web_move_cima_baixo_devCompletedEventArgs)

''' <summary>
''' Completion arguments for the agrupar_financeiro_conciliacao operation. The base
''' AsyncCompletedEventArgs carries Error, Cancelled and UserState, and this class adds a typed
''' Result over a raw results array. DebuggerStepThroughAttribute makes the debugger step over its
''' members instead of into them. DesignerCategoryAttribute("code") makes Visual Studio open the
''' file in the code editor rather than a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class agrupar_financeiro_conciliacaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw output array handed in by the code that builds these args. Result reads only element 0,
    ''' so any further elements are kept but never exposed by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly, so outside consumers only receive
    ''' instances and cannot create them. The exception, cancelled and userState values go to the
    ''' base class unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' In Visual Basic a base-constructor call must be the first statement of a constructor.
        ' The base state (Error, Cancelled, UserState) is therefore set before the results array
        ' is stored.
        MyBase.New(exception, cancelled, userState)
        ' Arrays are reference types, so this keeps the caller's array itself rather than a copy.
        ' If the caller later replaced element 0, Result would return the new value. A results
        ' value of Nothing is accepted here and only fails later, when Result indexes it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed access to the operation's return value. Reading it on a failed or cancelled completion
    ''' throws instead of returning data, so handlers should branch on Error and Cancelled first.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' When Error is not Nothing, this base-class guard throws a TargetInvocationException
            ' whose InnerException is that error. When Cancelled is True, it throws
            ' InvalidOperationException. The cast below runs only if both are clear. Example:
            ' built with exception ex and results {table}, Result throws with InnerException ex
            ' and the table is never returned.
            Me.RaiseExceptionIfNecessary
            ' CType on an Object element is a runtime cast. A DataTable comes back as is, Nothing
            ' comes back as Nothing, and any other type throws InvalidCastException. An empty
            ' array throws IndexOutOfRangeException, and a results value of Nothing throws
            ' NullReferenceException. Example: results = {dt}, with no error and no cancellation,
            ' returns dt.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Carries the outcome of the corrigir_pagamento_conciliacao call to handlers of
''' corrigir_pagamento_conciliacaoCompletedEventHandler. Its members mirror the class above, so a
''' change to how results are read belongs in both or in neither. The three attributes only affect
''' tooling and debugging, not run-time behavior.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class corrigir_pagamento_conciliacaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values returned by the operation, in the order the constructing code packed them.
    ''' Only index 0 is read, by Result below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Not callable from outside the assembly. An instance is built with the exception (Nothing
    ''' when there is no error to report), the cancelled flag, and the userState to echo back.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the three status values up first. The base class exposes them as Error, Cancelled
        ' and UserState, which are get-only afterwards.
        MyBase.New(exception, cancelled, userState)
        ' No validation happens at construction. A missing or empty array is stored as is and only
        ' causes an exception when Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the first result as a DataTable, or throws when the completion reported an error or
    ''' a cancellation.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The status check runs before any array access. A failed call therefore surfaces its
            ' real error, wrapped in TargetInvocationException, rather than a secondary
            ' NullReferenceException from an absent results array.
            Me.RaiseExceptionIfNecessary
            ' Worked case: results = {Nothing} with no error yields Nothing, so code binding the
            ' table must allow for a missing table. A String at index 0 would throw
            ' InvalidCastException here.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Event data for frmConciliacao_acertar_status_transacaoCompletedEventHandler: failure and
''' cancellation status plus a single DataTable result. All of it is fed in through the Friend
''' constructor and never changed afterwards by this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_acertar_status_transacaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and assigned only in the constructor. After construction, the only way to reach its
    ''' contents from outside is through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same signature as the sibling args classes in this file: results first, then the base-class
    ''' trio of exception, cancelled and userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the status values to AsyncCompletedEventArgs. Whether Result throws or returns is
        ' decided by these values, fixed at this point.
        MyBase.New(exception, cancelled, userState)
        ' Stored after the base call. The field and the parameter share a name, so Me. selects the
        ' field.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, so handlers cannot replace the result. They can still modify the DataTable it
    ''' returns, and those edits are visible to any other reader of the same args instance.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' With exception ex and cancelled True together, the error wins. Error is checked
            ' first, so the handler sees TargetInvocationException wrapping ex, not
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Indexes position 0 without a bounds check. results = {} throws
            ' IndexOutOfRangeException and results = Nothing throws NullReferenceException, both
            ' only after the status check has passed.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion data delivered to frmConciliacao_associar_NSUCompletedEventHandler. Beyond the
''' inherited status members, it exposes one DataTable-typed Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_associar_NSUCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Untyped storage: the cast to DataTable is deferred until Result is read, so a wrong element
    ''' type is detected only at that point.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The parameter named exception is the error to report. Passing Nothing marks the call as
    ''' having completed without error.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Must precede any other statement in the constructor. The base class keeps userState, so
        ' a handler can match this completion with the request that carried the same object.
        MyBase.New(exception, cancelled, userState)
        ' A shared reference to the caller's array, not a copy.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the status check and the cast, and the value is not cached. Reading it
    ''' twice returns whatever element 0 holds at that moment.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' For a completion built with cancelled True and exception Nothing, this throws
            ' InvalidOperationException. No table is returned even if one is present in results.
            Me.RaiseExceptionIfNecessary
            ' Succeeds only when element 0 is a DataTable or Nothing. A DataSet, for example,
            ' would raise InvalidCastException, since CType here does not convert between the two.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Args type paired with frmConciliacao_atualiza_cabec_arquivoCompletedEventHandler. It has the
''' same shape as the other args classes here; only its name, which ties it to its delegate,
''' differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_atualiza_cabec_arquivoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is the only slot this class reads.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction is restricted to the assembly. No argument is checked, so the constructing code
    ''' is responsible for a correct results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records status before the results field is set, as Visual Basic requires
        ' of a base-constructor call.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference for later reads by Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler should guard with If e.Error Is Nothing AndAlso Not e.Cancelled before reading
    ''' this; otherwise the read itself throws.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws TargetInvocationException when an error was recorded, and
            ' InvalidOperationException when only cancellation was. Otherwise it returns normally.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {dt, 5} with no error returns dt; the second element is ignored.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Event arguments for frmConciliacao_carrega_arquivosCompletedEventHandler, wrapping a one-table
''' result behind the standard completed-event status checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_carrega_arquivosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Filled once by the constructor and then only read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only the declaring assembly can create instances, so handlers receive these objects rather
    ''' than build them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Sets Error, Cancelled and UserState, which then decide whether Result returns or throws.
        MyBase.New(exception, cancelled, userState)
        ' No defensive copy is taken; the results array is shared with whoever built it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The first element of the results array, viewed as a DataTable.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Runs on every access. Catching the exception and reading Result again throws again
            ' rather than returning data.
            Me.RaiseExceptionIfNecessary
            ' Nothing at index 0 passes through the cast unchanged, so handlers must check for
            ' Nothing before reading Rows.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments handed to frmConciliacao_conciliarCompletedEventHandler. The inherited
''' members report how the call ended, and Result gives the DataTable when it ended normally.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_conciliarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' An Object array, so the constructing code can pass results without knowing this class's
    ''' typed property.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The four parameters map one-to-one onto the stored array and the three base-class values;
    ''' none is altered on the way in.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Base initialisation comes first. After this, Error returns exception and Cancelled
        ' returns cancelled for the life of the object.
        MyBase.New(exception, cancelled, userState)
        ' Stores the reference. A Nothing array is kept and only causes a fault in Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Typed as DataTable, so callers need no cast of their own, but the cast inside can still fail
    ''' at run time.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' If Error is set, this throws before the array is touched. Example: exception = ex
            ' with results = Nothing gives TargetInvocationException with InnerException ex, not
            ' NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' A successful completion with results = {dt} returns dt, and repeated reads return
            ' that same instance.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Event data passed to frmConciliacao_relacionar_registrosCompletedEventHandler, built like the
''' other args classes in the file: inherited status members plus one DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmConciliacao_relacionar_registrosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds whatever the constructing code passed; Result reads only its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor taking the results array and the base-class status values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records exception, cancelled and userState. Result consults the first two
        ' before returning anything.
        MyBase.New(exception, cancelled, userState)
        ' Assigned last, so the object is complete as soon as the constructor returns. No other
        ' member writes this field.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only accessor. Reading it is the point at which any recorded failure is raised.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws TargetInvocationException wrapping Error if one was recorded, or else
            ' InvalidOperationException if cancelled. Otherwise execution continues to the cast.
            Me.RaiseExceptionIfNecessary
            ' Example traces: results = {dt} returns dt, and results = {Nothing} returns Nothing.
            ' results = {} throws IndexOutOfRangeException, and an element of another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class
