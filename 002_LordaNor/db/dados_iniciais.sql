-- Rows the start needs. No row here authorizes a computer or activates a licence or a store:
-- computadores, controle and licenca stay empty and the store is not active (loja.ativo = 0).

insert into parametros (codigo,alertatransferenciadias,alteracaoprecofechacaixa,alteraprecoauto,alteraprecotroca,baixa_retroativa,buscaclientenome,clientetroca,controle_pontos,customediaponderada,descontovaleautomatico,descontovaleautomaticopromo,descricaoitemnfe,descricaopadraoextrato,diascupomtroca,diavale,estoque_geral,exibirfotopdv,extensaovale,fase_reforma_tributaria,impcomprovantefunc,impressaogerencial,lancapagarconciliacao,link_atualizacao,manifestarauto,margem_modelocor,margem_recebimento,marketplace,maxparcelasvale,obspedidovenda,obssacolacliente,ordemimpressaocupom,pedcompra_usarultimocusto,qtddiasmovimentocaixa,qtddiasrelatorio,recebimentocompleto,restricao_consulta_loja,sistema_anterior,statusinicialpedcompra,stringcodigostef,tamanhomotivo,tamanhomotivovendaex,tcompramaximo,tcompraminimo,tipo_transferencia_auto,tipoexportargrid,tiporecebimentocompra,transfcaixamesmodia,usarcodigoean,versaoloja,versaoservidor,nomerede,nomeetiqueta,tipofotoproduto,produtofracionado,pesodiaweb)
values (1,0,0,'',0,0,'',0,0,0,0,0,0,0,0,0,0,0,0,'0',0,0,'','',0,0,0,0,0,'','',0,0,0,0,'',0,0,0,'',0,0,0,0,0,1,0,'',0,'','9.3.1','','',0,0,0)
GO
insert into digital_parametros (codigo,flagfotos,flagpagar,flagfuncionarios,pastafotos,pastapagar,pastafuncionarios,pastacrediario,pastadigital)
values (1,0,0,0,'','','','','')
GO
insert into mp_parametros (codigo,auto_codlojaprioridade,auto_confirmaprioridade,auto_direcionaatende,auto_direcionapedido,auto_direcionatransfere,auto_emiteprioridade,auto_fulfillment,auto_prioridade,auto_qtdemissaoatende,auto_qtdemissaoprioridade,auto_redirecinar_recusas,canallojas,cancelamentofullautomatico,cfopdentroe,cfopforae,cod_formapagto,cod_lojavirtual,computador_estoque,computador_sincronizacao,diasbuscacancelamentofull,enviosmspedidointerno,estoqueautomatico,exibirvalordanfe,ftp_caminho,ftp_compactar,ftp_host,ftp_imagem,ftp_senha,ftp_usuario,itemdanfeetiqueta,margemdiferenciadalojas,margempadraolojas,msgsmspedidointerno,pedidosentrelojas,sincro_estoque_ativo,sincro_pedido_ativo,sincro_pedido_data,tipoitemnfe,nomeatrib01,nomeatrib02,nomeatrib03,nomeatrib04,nomeatrib05,nomeatrib06,nomeatrib07,nomeatrib08,pt_clientid,pt_clientsecret,pt_apiuser,pt_apisecret,mp_avancado,bloqueioavancado,skuantigo,igualarprecos,usarmargemdif,margempadrao,margemdif,percentualdivergencia)
values (1,NULL,0,0,0,0,0,0,0,0,0,0,0,0,NULL,NULL,NULL,NULL,NULL,NULL,30,0,0,'N','',0,'','','','',0,0,0,'',0,0,0,'','','Atributo 1','Atributo 2','Atributo 3','Atributo 4','Atributo 5','Atributo 6','Atributo 7','Atributo 8','','','','',0,0,0,0,'',0,0,0)
GO
insert into loja (alteracaoprecofechacaixa,alteraprecotroca,atacado_combo,atacado_desconto,atacado_multiplos,atacado_qtdminimo,atacado_usar,atacado_vlminimo,ativo,ativoretaguarda,bairro,banca_autorizacao,bloqueiavenda,boavistaintegrado,boavistasenha,boavistausuario,cep,cfop,cfopst,chaveacesso,cidade,cidadeibge,clientetroca,cnpj,cod_regime,cod_tipomsg,cod_wa,codigocliente,codigoempresa,codigoibge,cofins_aliquota,cofins_aliquotast,cofins_cst,cofins_cstst,complemento,comunica,cpf,deposito,desconto,descontosupervisor,descontovaleautomatico,descontovaleautomaticopromo,descontovm,dias_alteracao,dias_cancelamento,dias_corrigirdata,dias_corrigirvalor,dias_excluirnota,dias_reabertura,dias_transferircaixa,diretorio_raiz,email,emitenfemp,estado,exibircasaloja,exibirfotopdv,fantasia,fantasiasped,fone,fonesmsdesconto1,fonesmsdesconto2,fonesmsmp1,fonesmsmp2,homologacao,icms_aliquota,icms_aliquotast,icms_cst,icms_cstst,ie,impressaogerencial,inventario_inicial,letra_raiz,logradouro,lojamovestoque,naogerarcomunicacao,nomeetiqueta,numero,obspedidovenda,obssacolacliente,obssat,ordemimpressaocupom,periodorelatorioloja,permitetrocadinheiro,pis_aliquota,pis_aliquotast,pis_cst,pis_cstst,prefixo_parcelamento,qtddiasmovimentocaixa,qtddiasrelatorio,razao,razaonfe,regime_tributario,rg,serie,siglaloja,subtitulo_pedido,tamanhomotivo,tamanhomotivovendaex,tipologradouro,titulo_pedido,ultimanota,usaestoquemp,usarcodigoean,versaoloja,vias_pedido,arquivoini,ativardistribuicao,ultimoretornodistribuicao,ultnsu,maxnsu)
values (0,0,0,0,0,0,0,0,0,1,'','','',0,'','','','','','','',0,0,'',NULL,NULL,NULL,NULL,NULL,NULL,0,0,'','','',0,'',0,0,0,0,0,0,0,0,0,0,0,0,0,0,'',0,'','',0,'LOJA 1','','','','','','',1,0,0,'','','',0,0,'','','0',0,'LOJA 1','','','','',0,0,0,0,0,'','','',0,0,'LOJA 1','','','',0,'L1','',0,0,'','',0,0,0,'',0,'',0,'',0,0)
GO
insert into usuario_tipo (codigo,descricao,marcar) values (1,'ADMINISTRADOR',0)
GO
-- Back-office types are 20-40 (Controle de Acesso lists 20-60).
insert into usuario_tipo (codigo,descricao,marcar) values (20,'USUÁRIO',0)
GO
-- Types above 40 are store users (frmUsuariosNovo gives them a store).
insert into usuario_tipo (codigo,descricao,marcar) values (50,'USUÁRIO LOJA',0)
GO
-- ADMIN: password as Senhas.criptografa(senha, strzeron(codigo, 4)) stores it for codigo 1.
insert into usuario (descricao,cod_tipo,senha,ativo,cod_loja,ativoloja,ativoweb,ativowebloja,cod_lojaweb,webrestrita)
values ('ADMIN',1,'2IQx6SiC6Ps=',1,NULL,0,0,0,NULL,0)
GO
-- Messages mensagem_erro_comum shows for the NVRI_<restricao>_NVRF constraints.
insert into mensagem_erro (restricao,mensagem) values ('USUARIO_TIPO_RE','TIPO DE USUÁRIO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM USUÁRIO.')
GO
insert into mensagem_erro (restricao,mensagem) values ('VENDEDOR_LOJA_RE','LOJA NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO UTILIZADA EM VENDEDOR.')
GO
insert into mensagem_erro (restricao,mensagem) values ('PEDCOMPRA_FORNECEDOR_RE','FORNECEDOR NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM PEDIDO DE COMPRA.')
GO
insert into mensagem_erro (restricao,mensagem) values ('PEDCOMPRAITEM_PEDCOMPRA_RE','PEDIDO DE COMPRA NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM ITEM DE PEDIDO DE COMPRA.')
GO
insert into mensagem_erro (restricao,mensagem) values ('PEDCOMPRAITEM_MODELO_RE','MODELO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM ITEM DE PEDIDO DE COMPRA.')
GO
insert into mensagem_erro (restricao,mensagem) values ('PEDCOMPRARECEBECABEC_PEDCOMPRA_RE','PEDIDO DE COMPRA NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM RECEBIMENTO.')
GO
insert into mensagem_erro (restricao,mensagem) values ('PEDCOMPRARECEBEITEM_RECEBECABEC_RE','RECEBIMENTO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM ITEM DE RECEBIMENTO.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_UEMISSAO_RE','USUÁRIO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM RETIRADA FULFILLMENT.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_CONTAFULL_RE','CONTA NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO UTILIZADA EM RETIRADA FULFILLMENT.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_LOJA_RE','LOJA NÃO PODE SER EXCLUÍDA, POIS ESTÁ SENDO UTILIZADA EM RETIRADA FULFILLMENT.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULL_CODSTATUS_RE','STATUS NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM RETIRADA FULFILLMENT.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULLITEM_CABEC_RE','RETIRADA NÃO PODE SER EXCLUÍDA, UTILIZADA EM ITEM DE RETIRADA FULFILLMENT.')
GO
insert into mensagem_erro (restricao,mensagem) values ('RETIRADAFULLITEM_PRODUTO_RE','PRODUTO NÃO PODE SER EXCLUÍDO, POIS ESTÁ SENDO UTILIZADO EM ITEM DE RETIRADA FULFILLMENT.')
GO
-- Rows atualiza_versao_sistema adds up to version 930 (parametros.versaoservidor above).
insert into nfe_cabecxmltipo (codigo,descricao) values (1,'EMISSÃO')
GO
insert into nfe_cabecxmltipo (codigo,descricao) values (2,'CANCELAMENTO')
GO
insert into nfe_cabecxmltipo (codigo,descricao) values (3,'INUTILIZAÇÃO')
GO
insert into nfe_cabecxmltipo (codigo,descricao) values (4,'CARTA DE CORREÇÃO')
GO
insert into nfe_cabecxmltipo (codigo,descricao) values (5,'EMISSÃO PDF')
GO
insert into nfe_cabecxmltipo (codigo,descricao) values (6,'CCE PDF')
GO
insert into nfe_status (codigo,descricao) values (2,'PRONTA')
GO
insert into nfe_status (codigo,descricao) values (3,'EMITIDA')
GO
insert into nfe_status (codigo,descricao) values (4,'CANCELADA')
GO
insert into nfe_regime (codigo,descricao) values (1,'SIMPLES')
GO
insert into nfe_regime (codigo,descricao) values (2,'SUBLIMITE')
GO
insert into nfe_regime (codigo,descricao) values (3,'NORMAL')
GO
insert into acesso_principal (codigo,descricao) values (450415,'NOTA FISCAL - NF-e EMITIDAS')
GO
insert into acesso_principal (codigo,descricao) values (570547,'MARKETPLACE - AVANÇADO - FULFILLMENT - RETIRADA FULFILLMENT')
GO
insert into estoquecctipofull (codigo,descricao,operacao) values (6,'CANCELAMENTO AUTOMÁTICO','E')
GO
insert into estoquecctipofull (codigo,descricao,operacao) values (7,'RETIRADA DO FULL','S')
GO
insert into estoquecctipo (codigo,descricao,operacao) values (25,'ENTRADA FULL->LOJA','E')
GO
-- Status and lookup rows the screens read (codes as the code names them).
insert into transferencia_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into transferencia_status (codigo,descricao) values (2,'AUTORIZADO')
GO
insert into transferencia_status (codigo,descricao) values (3,'ENVIADO')
GO
insert into transferencia_status (codigo,descricao) values (4,'RECEBIDO')
GO
insert into cp_statustitulo (codigo,descricao) values (1,'ABERTO')
GO
insert into cp_statustitulo (codigo,descricao) values (2,'PAGO')
GO
insert into cp_statustitulo (codigo,descricao) values (3,'CANCELADO')
GO
insert into pedcompra_status (codigo,descricao) values (0,'PENDENTE')
GO
insert into pedcompra_status (codigo,descricao) values (1,'ABERTO')
GO
insert into pedcompra_status (codigo,descricao) values (2,'RECEBIDO')
GO
insert into pedcompra_status (codigo,descricao) values (3,'CANCELADO')
GO
insert into pedcompra_statusrecebe (codigo,descricao) values (1,'ABERTO')
GO
insert into pedcompra_statusrecebe (codigo,descricao) values (2,'PARCIAL')
GO
insert into pedcompra_statusrecebe (codigo,descricao) values (3,'RECEBIDO')
GO
insert into venda_caixastatus (codigo,descricao) values (0,'ABERTO')
GO
insert into venda_caixastatus (codigo,descricao) values (1,'FECHADO')
GO
insert into pr_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into pr_status (codigo,descricao) values (2,'AUTORIZADO')
GO
insert into pr_status (codigo,descricao) values (3,'CANCELADO')
GO
insert into pr_tipo (codigo,descricao) values (1,'DESCONTOS')
GO
insert into pr_tipo (codigo,descricao) values (2,'LISTA DE PRODUTOS')
GO
-- Combos: Novo saves status 1, Autorizar 2, Cancelar 3; the types are Novo's choices.
insert into pr_combostatus (codigo,descricao) values (1,'PENDENTE')
GO
insert into pr_combostatus (codigo,descricao) values (2,'AUTORIZADO')
GO
insert into pr_combostatus (codigo,descricao) values (3,'CANCELADO')
GO
insert into pr_combotipo (codigo,descricao) values (1,'GRUPO DE PRODUTOS')
GO
insert into pr_combotipo (codigo,descricao) values (2,'A PARTIR DA QUANTIDADE DE ITENS')
GO
-- Receipts without an order (written by the stores): Estornar Recebimento takes status 1 to 2.
insert into sp_status (codigo,descricao) values (1,'RECEBIDO')
GO
insert into sp_status (codigo,descricao) values (2,'ESTORNADO')
GO
-- Cashback and coupon statuses (cb_cabec.cod_status), as the screens name them: Gerar Crédito and Gerar Cupons record
-- at 1 ("Cupom em Aberto"), a store's sale that uses a credit sets 3 with its "Data de Efetivação", and an open credit
-- past its validity becomes 4 (VENCIDO). No code names a status 2.
insert into cb_status (codigo,descricao) values (1,'EM ABERTO')
GO
insert into cb_status (codigo,descricao) values (3,'EFETIVADO')
GO
insert into cb_status (codigo,descricao) values (4,'VENCIDO')
GO
insert into valetrocastatus (codigo,descricao) values (1,'DISPONÍVEL')
GO
insert into valetrocastatus (codigo,descricao) values (2,'UTILIZADO')
GO
insert into valetrocastatus (codigo,descricao) values (3,'CANCELADO')
GO
insert into valepresenteoperacao (codigo,descricao,tipo) values (1,'VENDA','C')
GO
insert into valepresenteoperacao (codigo,descricao,tipo) values (2,'RECARGA','C')
GO
insert into valepresenteoperacao (codigo,descricao,tipo) values (3,'UTILIZAÇÃO','D')
GO
insert into transferenciafull_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into transferenciafull_status (codigo,descricao) values (2,'EFETIVADA')
GO
insert into func_status (codigo,descricao) values (1,'CONTRATADO')
GO
insert into func_status (codigo,descricao) values (2,'DEMITIDO')
GO
insert into defeito_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into defeito_status (codigo,descricao) values (3,'ENVIADO')
GO
insert into defeito_status (codigo,descricao) values (4,'FINALIZADO')
GO
insert into defeito_status (codigo,descricao) values (6,'PARCIAL')
GO
insert into sacola_status (codigo,descricao) values (3,'EFETIVADA')
GO
-- The bit columns' lookups (ativo and the like): descricao as the status radio groups name True and False, sim_nao as the yes/no ones.
insert into status_geral (codigo,descricao,sim_nao) values (0,'INATIVO','NÃO')
GO
insert into status_geral (codigo,descricao,sim_nao) values (1,'ATIVO','SIM')
GO
-- Marketplace order statuses the program sets, named as its captions, messages and comments name them; statusplugg of 14 is what the note's report sends the hub.
insert into mp_statuspedido (codigo,descricao) values (1,'NOVO PEDIDO')
GO
insert into mp_statuspedido (codigo,descricao) values (2,'AGUARDANDO PROCESSAMENTO')
GO
insert into mp_statuspedido (codigo,descricao) values (4,'ATENDIMENTO COMPLETO')
GO
insert into mp_statuspedido (codigo,descricao) values (5,'TRANSFERÊNCIA')
GO
insert into mp_statuspedido (codigo,descricao) values (6,'ATENDIMENTO CONFIRMADO')
GO
insert into mp_statuspedido (codigo,descricao) values (7,'AGUARDANDO LOJA')
GO
insert into mp_statuspedido (codigo,descricao) values (8,'EM TRÂNSITO')
GO
insert into mp_statuspedido (codigo,descricao) values (9,'EMITIR NF-e')
GO
insert into mp_statuspedido (codigo,descricao) values (10,'TROCA DIRECIONAMENTO')
GO
insert into mp_statuspedido (codigo,descricao) values (11,'DIRECIONADO')
GO
insert into mp_statuspedido (codigo,descricao) values (12,'PRONTO PARA POSTAGEM')
GO
insert into mp_statuspedido (codigo,descricao) values (13,'AGUARDANDO NOTAS FISCAIS')
GO
insert into mp_statuspedido (codigo,descricao,statusplugg) values (14,'FATURADO','invoiced')
GO
insert into mp_statuspedido (codigo,descricao) values (16,'DEVOLUÇÃO TOTAL')
GO
insert into mp_statuspedido (codigo,descricao) values (17,'DEVOLUÇÃO PARCIAL')
GO
insert into mp_statuspedido (codigo,descricao) values (18,'AGUARDANDO ENVIO DOS ARQUIVOS XML')
GO
insert into mp_statuspedido (codigo,descricao) values (19,'ENVIADO')
GO
insert into mp_statuspedido (codigo,descricao) values (20,'CANCELADO')
GO
-- Card files: the acquirers determina_administradora names, file types and statuses, transaction statuses,
-- and the card brands of Cielo's extract (its published brand table, read at columns 12-14 of a sale line).
insert into co_adm (codigo,descricao) values (1,'CIELO'),(2,'CREDSYSTEM'),(3,'SOROCRED'),(4,'GETNET'),(5,'REDE'),(6,'SIPAG')
GO
insert into co_tipoarquivo (codigo,descricao) values (1,'TRANSAÇÃO'),(2,'TRANS. CSV'),(3,'PIX')
GO
insert into co_statusarquivo (codigo,descricao) values (1,'LIDO'),(2,'PARCIAL'),(3,'CONCILIADO')
GO
insert into co_statustransacao (codigo,descricao) values (1,'NÃO CONCILIADO'),(2,'CONCILIADO'),(3,'INCOMPATÍVEL'),(4,'DENTRO TOLERÂNCIA')
GO
insert into co_bandeira (cod_adm,cod_bandeira,descricao) values (1,1,'VISA'),(1,2,'MASTERCARD'),(1,6,'SOROCRED'),(1,7,'ELO'),(1,9,'DINERS'),(1,11,'AGIPLAN'),(1,15,'BANESCARD'),(1,23,'CABAL'),(1,29,'CREDSYSTEM'),(1,35,'ESPLANADA'),(1,64,'CREDZ')
GO
insert into venda_pagtogrupo (codigo,avista,descricao,valor_total,valor_totaldesconto) values (1,1,'À VISTA',0,0)
GO
insert into venda_pagtogrupo (codigo,avista,descricao,valor_total,valor_totaldesconto) values (3,0,'CARTÃO CRÉDITO',0,0)
GO
insert into venda_pagtogrupo (codigo,avista,descricao,valor_total,valor_totaldesconto) values (4,0,'CARTÃO DÉBITO',0,0)
GO
insert into venda_pagtogrupoaux (codigo,descricao) values (1,'À VISTA')
GO
insert into venda_pagtogrupoaux (codigo,descricao) values (2,'CARTÃO')
GO
insert into venda_pagtogrupoaux (codigo,descricao) values (3,'OUTROS')
GO
insert into venda_pagtogrupoaux (codigo,descricao) values (4,'FUNCIONÁRIOS')
GO
insert into clientes_pessoa (codigo,descricao) values (1,'FÍSICA')
GO
insert into clientes_pessoa (codigo,descricao) values (2,'JURÍDICA')
GO
insert into venda_tipo (codigo,descricao,tipovenda) values (1,'VENDA',1)
GO
-- Seller type 3 is the house seller (the commission reports leave it out unless asked).
insert into vendedor_tipo (codigo,descricao) values (1,'VENDEDOR')
GO
insert into vendedor_tipo (codigo,descricao) values (3,'CASA')
GO
insert into evolucaoprecotipo (codigo,descricao) values (1,'PREÇO DE VENDA')
GO
insert into evolucaoprecotipo (codigo,descricao) values (2,'PREÇO DE CUSTO')
GO
insert into venda_tipo (codigo,descricao,tipovenda) values (4,'SUPRIMENTO',0)
GO
insert into venda_tipo (codigo,descricao,tipovenda) values (5,'RECEBIMENTO',0)
GO
insert into venda_tipo (codigo,descricao,tipovenda) values (6,'PAGAMENTO',0)
GO
insert into venda_parcelasstatus (codigo,descricao) values (1,'ABERTO')
GO
insert into venda_parcelasstatus (codigo,descricao) values (2,'PAGO')
GO
insert into venda_parcelasstatus (codigo,descricao) values (3,'CANCELADO')
GO
insert into pedido_status (codigo,descricao) values (1,'ABERTO')
GO
insert into pedido_status (codigo,descricao) values (2,'CANCELADO')
GO
insert into pedido_status (codigo,descricao) values (3,'VALE TROCA')
GO
insert into logs_tipo (codigo,ativo,rotina,descricao) values (31,1,'INVENTÁRIO','INVENTÁRIO EFETIVADO SEM DIFERENÇAS')
GO
insert into logs_tipo (codigo,ativo,rotina,descricao) values (32,1,'INVENTÁRIO','INVENTÁRIO EFETIVADO COM DIFERENÇAS')
GO
insert into logs_tipo (codigo,ativo,rotina,descricao) values (53,1,'CAIXA','CORREÇÃO DE PAGAMENTO DE VENDA')
GO
-- One plain row where the code names no value.
insert into func_tipo (codigo,descricao) values (1,'GERAL')
GO
insert into func_tipoocorrencia (codigo,descricao) values (1,'GERAL')
GO
insert into func_tipopd (codigo,descricao) values (1,'GERAL')
GO
-- The seller function that Cadastro de Funções keeps unchanged (no screen writes vendedor): its employees are linked to a seller.
insert into func_funcao (descricao,vendedor) values ('VENDEDOR',1)
GO
insert into func_escolaridade (codigo,descricao) values (1,'GERAL')
GO
insert into a_ecivil (codigo,descricao) values (1,'GERAL')
GO
insert into a_sexo (codigo,descricao) values (1,'GERAL')
GO
insert into apoioendereco (codigo,descricao) values (1,'GERAL')
GO
insert into clientes_ecivil (codigo,descricao) values (1,'GERAL')
GO
insert into cp_formapagto (codigo,descricao) values (1,'GERAL')
GO
insert into cp_localtitulo (codigo,descricao,pendente) values (1,'GERAL',1)
GO
insert into genero (codigo,descricao,mpdescricao) values (1,'GERAL','GERAL')
GO
insert into grupo (codigo,comissaogrupo,descricao,mpdescricao) values (1,0,'GERAL','GERAL')
GO
insert into marca (descricao) values ('GERAL')
GO
insert into categoria (descricao,ncmpadrao,pontos,tributos_aproximados) values ('GERAL','',0,0)
GO
insert into clientes_grupo1 (codigo,descricao) values (1,'GERAL')
GO
insert into clientes_grupo2 (codigo,descricao) values (1,'GERAL')
GO
-- the credit form refuses code 1 as not informed and asks the rent for code 3
insert into clientes_tiporesidencia (codigo,descricao) values (1,'GERAL')
GO
insert into clientes_tiporesidencia (codigo,descricao) values (3,'ALUGADO')
GO
insert into clientes_tiporenda (codigo,descricao) values (1,'GERAL')
GO
insert into clientes_tipocomprovarenda (codigo,descricao) values (1,'GERAL')
GO
insert into clientes_tipotrabalho (codigo,descricao) values (1,'GERAL')
GO
insert into tamanho (descricao,ordem) values ('UNICO','1')
GO
insert into subcategoria (descricao) values ('GERAL')
GO
insert into colecao (descricao) values ('GERAL')
GO
insert into cor (descricao) values ('GERAL')
GO
insert into comprador (descricao) values ('GERAL')
GO
-- Occurrences: status 0 open, 1 closed; a new one takes its type's statuspadrao. Dar Andamento takes forward only a type
-- with novadata (a new contact date); atualiza sets the customer's last contact. Types 2 and 3 are the negativation's.
insert into cred_statuschamado (codigo,descricao) values (0,'ABERTA')
GO
insert into cred_statuschamado (codigo,descricao) values (1,'FECHADA')
GO
insert into cred_tipochamado (codigo,atualiza,descricao,novadata,statuspadrao) values (1,0,'GERAL',0,0)
GO
insert into cred_tipochamado (codigo,atualiza,descricao,novadata,statuspadrao) values (2,1,'NEGATIVAÇÃO',0,1)
GO
insert into cred_tipochamado (codigo,atualiza,descricao,novadata,statuspadrao) values (3,1,'RETIRADA DE NEGATIVAÇÃO',0,1)
GO
insert into cred_tipochamado (codigo,atualiza,descricao,novadata,statuspadrao) values (4,0,'NOVA DATA',1,0)
GO
insert into cred_tipochamado (codigo,atualiza,descricao,novadata,statuspadrao) values (5,1,'ATUALIZA',0,0)
GO
-- Credit status codes as the credit screens and services set them.
insert into cred_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into cred_status (codigo,descricao) values (2,'ABERTO')
GO
insert into cred_status (codigo,descricao) values (3,'CANCELADO')
GO
insert into cred_status (codigo,descricao) values (4,'LIQUIDADO')
GO
insert into cred_status (codigo,descricao) values (5,'ACORDO')
GO
insert into cred_statusparcela (codigo,descricao) values (1,'ABERTA')
GO
insert into cred_statusparcela (codigo,descricao) values (2,'PAGA')
GO
insert into cred_statusparcela (codigo,descricao) values (3,'BAIXADA')
GO
insert into cred_statusparcela (codigo,descricao) values (4,'ACORDO')
GO
insert into clientes_statuscrediario (codigo,descricao) values (1,'LIBERADO')
GO
insert into clientes_statuscrediario (codigo,descricao) values (2,'BLOQUEIO')
GO
insert into clientes_statuscrediario (codigo,descricao) values (3,'CONSULTAR')
GO
insert into cred_origem (codigo,descricao) values (1,'MANUAL')
GO
insert into cred_origem (codigo,descricao) values (2,'BOA VISTA ONLINE')
GO
insert into cred_origem (codigo,descricao) values (3,'BOA VISTA TERMINAL')
GO
insert into cred_origem (codigo,descricao) values (4,'RENDA')
GO
insert into cred_origem (codigo,descricao) values (5,'PARÂMETROS')
GO
-- The plainest plans: no interest, no TAC, first instalment a month after the sale.
insert into cred_planos (codstatus,coefprimeiraparcela,descricao,incidetac1,incidetac2,jurosnovo,jurosrenova,qtdparcelas,tementrada,usartac1,usartac2,vlentrada1,vlentrada2,vltac1,vltac2)
values (1,0,'3X COM ENTRADA',1,1,0,0,3,'S','N','N',10,10,0,0)
GO
insert into cred_planos (codstatus,coefprimeiraparcela,descricao,incidetac1,incidetac2,jurosnovo,jurosrenova,qtdparcelas,tementrada,usartac1,usartac2,vlentrada1,vlentrada2,vltac1,vltac2)
values (1,0,'3X SEM ENTRADA',1,1,0,0,3,'N','N','N',0,0,0,0)
GO
insert into cred_planosacordo (codstatus,descricao,jurosnovo,qtdparcelas,tementrada,usartac1,vlentrada1,vltac1) values (1,'ACORDO 3X COM ENTRADA',0,3,'S','N',10,0)
GO
insert into cred_planosacordo (codstatus,descricao,jurosnovo,qtdparcelas,tementrada,usartac1,vlentrada1,vltac1) values (1,'ACORDO 3X SEM ENTRADA',0,3,'N','N',0,0)
GO
insert into venda_pagtocupom (codigo,descricao) values (1,'DINHEIRO')
GO
insert into cp_contacorrente (codigo,descricao,ativo) values (1,'CONTA CORRENTE',1)
GO
insert into cp_contacorrente (codigo,descricao,ativo) values (2,'CONTA CORRENTE 2',1)
GO
-- The DRE groups as dsDRE_configurar writes them; a new subgroup takes DRE subgroup 1, the office's is 2.
insert into cp_grupodre (codigo,descricao,ordem) values (1,'RECEITA BRUTA',1)
GO
insert into cp_grupodre (codigo,descricao,ordem) values (2,'DEDUÇÕES E CUSTOS',2)
GO
insert into cp_grupodre (codigo,descricao,ordem) values (3,'DESPESAS',3)
GO
insert into cp_subgrupodre (codigo,descricao) values (1,'LOJAS')
GO
insert into cp_subgrupodre (codigo,descricao) values (2,'ESCRITÓRIO')
GO
-- Parameter rows the screens read at Rows(0).
insert into cb_parametros (codigo,arredondar,canalpadrao,considerarvendadesconto,cupommax,cupommin,cupomvalidade,diasvencidoreativa,enviosmslocal,liberausomesmodia,limite,limitemaximo,percentualmin,percentualminreativado,permiteparcial,permitirparafuncionario,utilizacaomultipla,validadedias,validadediasreativado,vlcashmin,vlvendamin,usuario,senha)
values (1,1,1,'S',0,0,0,0,0,0,0,0,0,0,0,0,1,0,0,0,0,'LORDANOR','LORDANOR')
GO
insert into clientes_configura (codigo,codecivil,codgrupo1,codgrupo2,codsexo,descricaogrupo1,descricaogrupo2,diames,email,endereco,fonecelular,fonecom,foneres,nascimento,obs)
values (1,'S','S','S','S','GRUPO 1','GRUPO 2','S','S','S','S','S','S','S','S')
GO
insert into valepresenteparametros (codigo,periodo,tipoperiodo) values (1,1,1)
GO
insert into valetrocaparametros (codigo,periodo,tipoperiodo) values (1,1,1)
GO
insert into co_tolerancia (codigo,valor,dias,valor02,dias02,valor03,dias03) values (1,0.05,2,0.05,2,0.05,2)
GO
insert into defeito_texto (codigo,texto) values (1,'')
GO
insert into inventario_config (campo_inicio,codigo_pinicial,codigo_tamanho,qtde_pinicial,qtde_tamanho,separador,tamanho_linha,tipo_leitura) values (0,0,0,0,0,'',0,0)
GO
insert into cred_parametros (acordodeacordo,alteravalorcaixa,alteravalormargem,alteravencecaixa,alteravencemargem,diasvalidadecel,facordoparcelado,fatrasoaberto,fidade,fimpautorizacao,fimpcarne,fimpcontrato,fmaioratraso,fmediaatraso,frenda,fvendeemacordo,imppagtolojaseparado,limite1c,limite1s,limite2c,limite2s,limitealteravencimento,maxparcela,maxvalor,minparcela,minvalor,modeloautorizacao,modeloautorizacaoa,modelocarne,modelocarnea,modelocontrato,modelocontratoa,modeloquitacaoa,tipoanalisecliente,tipocalculo,usarpreanalise,vacordoparcelado,validacaocelativa,validadeconsulta,vatrasoaberto,vidade,vldiasmulta,vliniciocontagem,vlmulta,vmaioratraso,vmediaatraso,vrenda,controlecheque)
values (0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0)
GO
insert into mp_pickparametros (codigo,l_ativo,l_impressao,l_mudastatus,l_recusa,r_ativo,r_impressao,r_mudastatus,r_recusa) values (1,0,1,0,0,0,1,0,0)
GO
insert into mp_atrib01 (descricao) values ('')
GO
insert into mp_atrib02 (descricao) values ('')
GO
insert into mp_atrib03 (descricao) values ('')
GO
insert into mp_atrib04 (descricao) values ('')
GO
insert into mp_atrib05 (descricao) values ('')
GO
insert into mp_atrib06 (descricao) values ('')
GO
insert into mp_atrib07 (descricao) values ('')
GO
insert into mp_atrib08 (descricao) values ('')
GO
insert into repositorio_nfe_status (codigo,descricao) values (1,'PENDENTE')
GO
insert into repositorio_nfe_status (codigo,descricao) values (2,'CONCILIADO')
GO
insert into repositorio_nfe_status (codigo,descricao) values (5,'RECEBIDO')
GO
insert into nfce_parametros (codigo,baseini) values (1,'')
GO
-- Access control: one option per ribbon item of frmInicial (codigo = the item's Tag, description = page - group - caption).
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410101',410101,'SISTEMA - ADMINISTRAÇÃO - ACESSO CLIENTES VELMEREX',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410102',410102,'SISTEMA - ADMINISTRAÇÃO - ACESSO DEMONSTRATIVO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410103',410103,'SISTEMA - ADMINISTRAÇÃO - ADMINISTRAÇÃO DE OCORRÊNCIAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410104',410104,'SISTEMA - ADMINISTRAÇÃO - ARQUIVO DE CÓDIGOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410105',410105,'SISTEMA - ADMINISTRAÇÃO - CONFIGURAR LOG',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410106',410106,'SISTEMA - ADMINISTRAÇÃO - CONFIGURAÇÃO DAS PASTAS DIGITAIS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410107',410107,'SISTEMA - ADMINISTRAÇÃO - CONTROLE DE ACESSO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410108',410108,'SISTEMA - ADMINISTRAÇÃO - CONTROLE DE ACESSO LOJAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410109',410109,'SISTEMA - ADMINISTRAÇÃO - GERANCIAMENTO DE LICENÇAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410110',410110,'SISTEMA - ADMINISTRAÇÃO - GERAR ARQUIVO DE CARGA TOTAL PARA LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410112',410112,'SISTEMA - ADMINISTRAÇÃO - LOG DE TRANSAÇÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410113',410113,'SISTEMA - ADMINISTRAÇÃO - LOJAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410114',410114,'SISTEMA - ADMINISTRAÇÃO - OCORRÊNCIAS GERAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410115',410115,'SISTEMA - ADMINISTRAÇÃO - OUTROS PARÂMETROS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410116',410116,'SISTEMA - ADMINISTRAÇÃO - STATUS DA COMUNICAÇÃO COM LOJAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410118',410118,'SISTEMA - ADMINISTRAÇÃO - TIPO DE DOCUMENTO DIGITAL CONTAS À PAGAR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410119',410119,'SISTEMA - ADMINISTRAÇÃO - USUÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410120',410120,'SISTEMA - ADMINISTRAÇÃO - USUÁRIOS REPRESENTANTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410121',410121,'SISTEMA - ADMINISTRAÇÃO - VELMEREX',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420102',420102,'CADASTROS - CADASTRO DE GRADES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420103',420103,'CADASTROS - CADASTRO DE MOTORISTAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420104',420104,'CADASTROS - CONFIGURAÇÃO DE CAMPOS PARA CLIENTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420105',420105,'CADASTROS - FERIADOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420106',420106,'CADASTROS - FORMAS DE PAGAMENTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420107',420107,'CADASTROS - FORMAS DE PAGAMENTO PARA COMPRAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420108',420108,'CADASTROS - LINK PARA FOTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420109',420109,'CADASTROS - MODELOS E FOTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420110',420110,'CADASTROS - UNIDADE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430101',430101,'ESTOQUE - ESTOQUE ANUAL CONTÁBIL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430102',430102,'ESTOQUE - FILA DE ATUALIZAÇÃO DE ESTOQUE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430103',430103,'ESTOQUE - HISTÓRICO DE ALTERAÇÃO DE PREÇO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430104',430104,'ESTOQUE - INVENTÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430105',430105,'ESTOQUE - TRANSFERÊNCIAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430106',430106,'ESTOQUE - TRANSFERÊNCIAS PENDENTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430201',430201,'ESTOQUE - DEFEITOS - DEFEITOS POR FORNECEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430203',430203,'ESTOQUE - DEFEITOS - DEFEITOS POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440102',440102,'COMPRAS - CONCILIAR XML DE PEDIDO DE COMPRA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440103',440103,'COMPRAS - NOTAS DE MERCADORIAS RECEBIDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440104',440104,'COMPRAS - OPEN',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440105',440105,'COMPRAS - RECEBIMENTOS SEM PEDIDO DE COMPRA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460101',460101,'VENDAS - ACOMPANHAMENTO DE VENDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460102',460102,'VENDAS - CADASTRO DE CLIENTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460103',460103,'VENDAS - DEMONSTRATIVO GRUPO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460104',460104,'VENDAS - DEMONSTRATIVO GRUPO/CATEGORIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460105',460105,'VENDAS - EFETIVIDADE DO CADASTRO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460106',460106,'VENDAS - GERENCIAL VENDAS CONSOLIDADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460107',460107,'VENDAS - MOVIMENTAÇÃO DE CAIXA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460108',460108,'VENDAS - OPERAÇÕES DE VENDA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460110',460110,'VENDAS - OPERAÇÕES DE VENDA EXCLUÍDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460111',460111,'VENDAS - OPERAÇÕES DE VENDA POR FORMA DE PAGAMENTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460112',460112,'VENDAS - PEDIDOS/COMANDAS - ABERTO/CANCELADO/VALE TROCA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460113',460113,'VENDAS - PERFIL DE COMPRAS DO CLIENTE - FREQUÊNCIA E VALORES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460114',460114,'VENDAS - SACOLA CLIENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460115',460115,'VENDAS - VALE PRESENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460116',460116,'VENDAS - VALE TROCA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460117',460117,'VENDAS - VENDAS POR GRUPO DE PAGAMENTO - DIÁRIO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460201',460201,'VENDAS - CASHBACK - EFETIVIDADE DO CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460202',460202,'VENDAS - CASHBACK - GERAR CRÉDITO CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460203',460203,'VENDAS - CASHBACK - INSTÂNCIAS DE WHATSAPP',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460204',460204,'VENDAS - CASHBACK - PARAMETROS CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460301',460301,'VENDAS - CUPOM DE DESCONTO - GERAR CUPONS DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460302',460302,'VENDAS - CUPOM DE DESCONTO - PARAMETROS DO CUPOM DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460303',460303,'VENDAS - CUPOM DE DESCONTO - UTILIZAÇÃO DE CUPOM DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460401',460401,'VENDAS - PROMOÇÕES - COMBO DE PRODUTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460402',460402,'VENDAS - PROMOÇÕES - PRODUTOS PONTUADOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460403',460403,'VENDAS - PROMOÇÕES - PROGRAMAÇÃO COM BRINDE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460404',460404,'VENDAS - PROMOÇÕES - PROGRAMAÇÃO DE PROMOÇÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460501',460501,'VENDAS - COMISSÕES E METAS - COMISSÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460502',460502,'VENDAS - COMISSÕES E METAS - COMISSÕES POR GRUPO DE VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460503',460503,'VENDAS - COMISSÕES E METAS - COMISSÕES PRÊMIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460504',460504,'VENDAS - COMISSÕES E METAS - METAS DE VENDA POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460505',460505,'VENDAS - COMISSÕES E METAS - METAS DE VENDA POR VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460506',460506,'VENDAS - COMISSÕES E METAS - PREVISÃO DE COMISSÕES E PRÊMIOS - AGRUPADO POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460507',460507,'VENDAS - COMISSÕES E METAS - PREVISÃO DE COMISSÕES E PRÊMIOS - EVOLUÇÃO SEMESTRAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470101',470101,'FINANCEIRO - CONTAS A PAGAR - CENTRAL DE LANÇAMENTOS - PROVISÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470102',470102,'FINANCEIRO - CONTAS A PAGAR - CENTRO DE CUSTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470103',470103,'FINANCEIRO - CONTAS A PAGAR - CONTAS PAGAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470104',470104,'FINANCEIRO - CONTAS A PAGAR - CONTAS POR PERÍODO DE INCIDÊNCIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470105',470105,'FINANCEIRO - CONTAS A PAGAR - CONTAS À PAGAR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470106',470106,'FINANCEIRO - CONTAS A PAGAR - DESPESAS ACUMULADAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470107',470107,'FINANCEIRO - CONTAS A PAGAR - ENTRADAS E SAÍDAS AGRUPADO POR CONTA CORRENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470108',470108,'FINANCEIRO - CONTAS A PAGAR - GRUPO DE CONTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470109',470109,'FINANCEIRO - CONTAS A PAGAR - PAGAMENTOS POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470110',470110,'FINANCEIRO - CONTAS A PAGAR - SUBGRUPO DE CONTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470201',470201,'FINANCEIRO - CONCILIAÇÃO - BAIXA DE PARCELAS POR ARQUIVO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470202',470202,'FINANCEIRO - CONCILIAÇÃO - CONSULTA PARCELAS DE VENDA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470203',470203,'FINANCEIRO - CONCILIAÇÃO - LANÇAMENTOS CONCILIADOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470204',470204,'FINANCEIRO - CONCILIAÇÃO - LANÇAMENTOS NÃO CONCILIADOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470301',470301,'FINANCEIRO - GERENCIAL - DRE COMPARATIVO POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470302',470302,'FINANCEIRO - GERENCIAL - DRE COMPARATIVO POR PERÍODO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470303',470303,'FINANCEIRO - GERENCIAL - DRE GERENCIAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470304',470304,'FINANCEIRO - GERENCIAL - GRÁFICO POR CENTRO DE CUSTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470305',470305,'FINANCEIRO - GERENCIAL - GRÁFICO POR GRUPO DE CONTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470306',470306,'FINANCEIRO - GERENCIAL - GRÁFICO POR SUBGRUPO DE CONTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470307',470307,'FINANCEIRO - GERENCIAL - PREVISÃO DE PAGAMENTO DE PEDIDO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470308',470308,'FINANCEIRO - GERENCIAL - PREVISÃO DE PAGAMENTO DE PEDIDOS - POR MÊS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470309',470309,'FINANCEIRO - GERENCIAL - PREVISÃO FINANCEIRA - RESUMO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480101',480101,'CREDIÁRIO - A RECEBER DETALHADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480102',480102,'CREDIÁRIO - AUMENTO DE LIMITE DE CRÉDITO POR QUITAÇÃO DE CONTRATOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480103',480103,'CREDIÁRIO - CONSULTA AGRUPADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480104',480104,'CREDIÁRIO - CONTRATOS EMITIDOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480105',480105,'CREDIÁRIO - FAIXAS DE DESCONTO PARA ACORDO A VISTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480106',480106,'CREDIÁRIO - FAIXAS DE DESCONTO PARA ACORDO PARCELADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480107',480107,'CREDIÁRIO - FAIXAS DE JUROS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480108',480108,'CREDIÁRIO - INTEGRAÇÃO BOA VISTA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480109',480109,'CREDIÁRIO - LIMITE DE CRÉDITO BASEADO NA RENDA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480110',480110,'CREDIÁRIO - LIMITES DE CRÉDITO POR FAIXA DE SCORE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480111',480111,'CREDIÁRIO - PARÂMETROS GERAIS DE CRÉDITO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480112',480112,'CREDIÁRIO - POSIÇÃO GERAL POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480113',480113,'CREDIÁRIO - POSIÇÃO GERAL POR PLANO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480115',480115,'CREDIÁRIO - PRÉ ANÁLISE NOVO CLIENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('480116',480116,'CREDIÁRIO - RESUMO MENSAL CREDIÁRIO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450101',450101,'NOTA FISCAL - NOTAS FISCAIS - AUTORIZADOS A RECEBER XML DA NF-E',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450102',450102,'NOTA FISCAL - NOTAS FISCAIS - CONFIGURAÇÕES DO ARQUIVO INI',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450103',450103,'NOTA FISCAL - NOTAS FISCAIS - EMISSORES DE NFE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450104',450104,'NOTA FISCAL - NOTAS FISCAIS - ENTRADAS DE TROCA GERAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450105',450105,'NOTA FISCAL - NOTAS FISCAIS - LOCALIZAR CHAVES DE ACESSO NFE POR PRODUTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450415',450415,'NOTA FISCAL - NOTAS FISCAIS - NF-E EMITIDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450107',450107,'NOTA FISCAL - NOTAS FISCAIS - REPOSITÓRIO NFE - ANTIGO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450108',450108,'NOTA FISCAL - NOTAS FISCAIS - TRANSPORTADORAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450201',450201,'NOTA FISCAL - SAT / SPED - EXTRAIR ARQUIVOS DE LOTE XML (SAT)',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450202',450202,'NOTA FISCAL - SAT / SPED - GERAR ARQUIVOS DE CONTINGÊNCIA DE CUPONS SAT',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450203',450203,'NOTA FISCAL - SAT / SPED - NFC-E EMITIDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450204',450204,'NOTA FISCAL - SAT / SPED - SPED FISCAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450205',450205,'NOTA FISCAL - SAT / SPED - SPED NOTAS EMITIDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570101',570101,'MARKETPLACE - ATUALIZAR ESTOQUE E PREÇOS MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570102',570102,'MARKETPLACE - CANAIS DE VENDA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570103',570103,'MARKETPLACE - COMPARAÇÃO DE PREÇOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570104',570104,'MARKETPLACE - COMUNICAÇÃO DE PRODUTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570105',570105,'MARKETPLACE - CONTAS NOS CANAIS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570106',570106,'MARKETPLACE - ESTOQUE FULFILLMENT',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570107',570107,'MARKETPLACE - FAIXAS DE FRETE - PEDIDOS RECEBA EM CASA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570108',570108,'MARKETPLACE - GRUPOS/MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570109',570109,'MARKETPLACE - GÊNEROS/MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570110',570110,'MARKETPLACE - LISTA DE PEDIDOS ENVIADOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570111',570111,'MARKETPLACE - LISTAGEM DE PRODUTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570112',570112,'MARKETPLACE - LISTAGEM GERAL DE SKU',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570113',570113,'MARKETPLACE - MOVIMENTAÇÃO DE PEDIDOS POR STATUS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570114',570114,'MARKETPLACE - NOTAS EMITIDAS MARKEPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570115',570115,'MARKETPLACE - PARAMETROS MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570116',570116,'MARKETPLACE - PARAMETROS PICKING',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570117',570117,'MARKETPLACE - PEDIDOS PARA PICKING',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570118',570118,'MARKETPLACE - POSIÇÃO DE PEDIDOS POR STATUS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570119',570119,'MARKETPLACE - PREÇO POR CANAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570120',570120,'MARKETPLACE - PRODUTOS MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570121',570121,'MARKETPLACE - REGRAS DE COMISSÕES E FRETE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570122',570122,'MARKETPLACE - RESULTADO DETALHADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570123',570123,'MARKETPLACE - RESULTADO POR CANAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570124',570124,'MARKETPLACE - USO NO MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570125',570125,'MARKETPLACE - VENDAS DO MARKETPLACE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570201',570201,'MARKETPLACE - AVANÇADO - ATUALIZAÇÃO GERAL DE ESTOQUE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570202',570202,'MARKETPLACE - AVANÇADO - COMUNICAÇÃO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570203',570203,'MARKETPLACE - AVANÇADO - CONTAS FULL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570204',570204,'MARKETPLACE - AVANÇADO - TIPOS DE ENTREGA PARA USO DE DECLARAÇÃO DE CONTEÚDO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570205',570205,'MARKETPLACE - AVANÇADO - TRANSFERÊNCIAS FULFILLMENT',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570301',570301,'MARKETPLACE - NAPP - MANUTENÇÃO NAPP',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490101',490101,'RELATÓRIOS - VENDAS - AGRUPADO LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490102',490102,'RELATÓRIOS - VENDAS - ANÁLISE GRÁFICA DE VENDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490103',490103,'RELATÓRIOS - VENDAS - COMPARATIVO ANUAL DE VENDAS POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490104',490104,'RELATÓRIOS - VENDAS - EVOLUÇÃO DE VENDAS E ESTOQUE SEMESTRAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490105',490105,'RELATÓRIOS - VENDAS - GIRO DO PERÍODO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490106',490106,'RELATÓRIOS - VENDAS - GRÁFICOS DE VENDAS/ESTOQUE GÊNERO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490107',490107,'RELATÓRIOS - VENDAS - GRÁFICOS DE VENDAS/ESTOQUE LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490108',490108,'RELATÓRIOS - VENDAS - GRÁFICOS DE VENDAS/ESTOQUE GRUPO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490109',490109,'RELATÓRIOS - VENDAS - GRÁFICOS DE VENDAS/ESTOQUE MARCA E CATEGORIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490110',490110,'RELATÓRIOS - VENDAS - HORÁRIO DE PICO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490111',490111,'RELATÓRIOS - VENDAS - MELHORES MARCAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490112',490112,'RELATÓRIOS - VENDAS - MELHORES MODELOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490113',490113,'RELATÓRIOS - VENDAS - MODELOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490114',490114,'RELATÓRIOS - VENDAS - VENDAS AGRUPADO  POR GRUPO DE VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490115',490115,'RELATÓRIOS - VENDAS - VENDAS DETALHADAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490116',490116,'RELATÓRIOS - VENDAS - VENDAS DIÁRIAS POR LOJA/VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490117',490117,'RELATÓRIOS - VENDAS - VENDAS MODELO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490118',490118,'RELATÓRIOS - VENDAS - VENDAS POR DIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490119',490119,'RELATÓRIOS - VENDAS - VENDAS POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490120',490120,'RELATÓRIOS - VENDAS - ÚLTIMAS VENDAS DE UMA REFERÊNCIA/MODELO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490201',490201,'RELATÓRIOS - ESTOQUE - ESTOQUE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490202',490202,'RELATÓRIOS - ESTOQUE - ESTOQUE AGRUPADO POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490203',490203,'RELATÓRIOS - ESTOQUE - ESTOQUE AGRUPADO POR LOJA - MARCA/GRUPO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490204',490204,'RELATÓRIOS - ESTOQUE - ESTOQUE DETALHADO - LOJA/MARCA/TAMANHO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490205',490205,'RELATÓRIOS - ESTOQUE - ESTOQUE DETALHADO LOJA/MARCA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490206',490206,'RELATÓRIOS - ESTOQUE - ESTOQUE E MOVIMENTAÇÃO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490207',490207,'RELATÓRIOS - ESTOQUE - ESTOQUE E VENDAS - SINTÉTICO/ANALÍTICO - GRUPO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490208',490208,'RELATÓRIOS - ESTOQUE - ESTOQUE PASSADO TEÓRICO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490209',490209,'RELATÓRIOS - ESTOQUE - ESTOQUE POR NUMERAÇÃO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490301',490301,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - COMPRAS DETALHADAS POR LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490302',490302,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - COMPRAS POR CATEGORIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490303',490303,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - COMPRAS X COTAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490304',490304,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - CONSULTA COMPRAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490305',490305,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - ESTOQUE/VENDAS/RECEBIMENTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490306',490306,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - GRÁFICO DE COMPRAS/COTAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490307',490307,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - POSIÇÃO DE PEDIDOS PENDENTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490308',490308,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - PREVISÃO DE RECEBIMENTO DETALHADO POR MODELO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490309',490309,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - RECEBIMENTO AGRUPADO POR DIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490310',490310,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - RECEBIMENTO DE PEDIDOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490311',490311,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - RECEBIMENTO DETALHADO POR MODELO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500101',500101,'FUNCIONÁRIOS - ANIVERSARIANTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500102',500102,'FUNCIONÁRIOS - CADASTRO DE FUNCIONÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500103',500103,'FUNCIONÁRIOS - CADASTRO DE FUNÇÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500104',500104,'FUNCIONÁRIOS - CADASTRO DE HORÁRIO DE TRABALHO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500105',500105,'FUNCIONÁRIOS - LISTAGEM GERAL DE FUNCIONÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500201',500201,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - CONSULTA HORA EXTRA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500202',500202,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - IMPRESSÃO DE RECIBOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500203',500203,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - LANÇAMENTO DE HORA EXTRA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500204',500204,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - LIBERAR/BLOQUEAR RECIBOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500205',500205,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - PROVENTOS E DESCONTOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410122',410122,'SISTEMA - ADMINISTRAÇÃO - MENU PERSONALIZADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420111',420111,'CADASTROS - MODELOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420112',420112,'CADASTROS - MARCAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420113',420113,'CADASTROS - CATEGORIAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420114',420114,'CADASTROS - MODELOS E FOTOS - PASTA DIGITAL',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('430107',430107,'ESTOQUE - ATUALIZAÇÃO GERAL DE PREÇOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440106',440106,'COMPRAS - PEDIDOS DE COMPRA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('440107',440107,'COMPRAS - FORNECEDORES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460118',460118,'VENDAS - LISTAGEM DE CAIXA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460119',460119,'VENDAS - CLIENTES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460120',460120,'VENDAS - PERFIL DE COMPRAS DO CLIENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460205',460205,'VENDAS - CASHBACK - CONTROLE DE CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460206',460206,'VENDAS - CASHBACK - UTILIZAÇÃO DE CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460207',460207,'VENDAS - CASHBACK - CONTATO COM O CLIENTE CASHBACK',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460304',460304,'VENDAS - CUPOM DE DESCONTO - GERAR CUPONS DE DESCONTO EM R$',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460305',460305,'VENDAS - CUPOM DE DESCONTO - PARAMETROS DO CUPOM DE DESCONTO EM R$',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460306',460306,'VENDAS - CUPOM DE DESCONTO - UTILIZAÇÃO DE CUPOM DE DESCONTO EM R$',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460307',460307,'VENDAS - CUPOM DE DESCONTO - CONTROLE DE CUPOM DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460308',460308,'VENDAS - CUPOM DE DESCONTO - CONTROLE DE CUPOM DE DESCONTO EM R$',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460309',460309,'VENDAS - CUPOM DE DESCONTO - CONTATO COM O CLIENTE CUPOM DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470112',470112,'FINANCEIRO - CONTAS A PAGAR - CENTRAL DE LANÇAMENTOS - CONTAS A PAGAR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470113',470113,'FINANCEIRO - CONTAS A PAGAR - CONTA CORRENTE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450109',450109,'NOTA FISCAL - NOTAS FISCAIS - PAINEL DE NOTAS FISCAIS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450110',450110,'NOTA FISCAL - NOTAS FISCAIS - REPOSITÓRIO NFE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450111',450111,'NOTA FISCAL - NOTAS FISCAIS - NOTAS PENDENTES DE EMISSÃO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('450112',450112,'NOTA FISCAL - NOTAS FISCAIS - CFOP',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570126',570126,'MARKETPLACE - PEDIDOS MARKETPLACE - LOJA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570547',570547,'MARKETPLACE - RETIRADAS FULFILLMENT',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490121',490121,'RELATÓRIOS - VENDAS - AGRUPADO VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490210',490210,'RELATÓRIOS - ESTOQUE - ESTOQUE AGRUPADO POR LOJA - MARCA/GÊNERO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490211',490211,'RELATÓRIOS - ESTOQUE - ESTOQUE AGRUPADO POR LOJA - MARCA/CATEGORIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490212',490212,'RELATÓRIOS - ESTOQUE - ESTOQUE PASSADO TEÓRICO - MODELO/REFERÊNCIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470205',470205,'FINANCEIRO - CONCILIAÇÃO - LEITURA DE ARQUIVO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410123',410123,'SISTEMA - ADMINISTRAÇÃO - TIPO DE DOCUMENTO DIGITAL FUNCIONÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('410124',410124,'SISTEMA - ADMINISTRAÇÃO - TIPO DE DOCUMENTO DIGITAL CREDIÁRIO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420115',420115,'CADASTROS - CADASTROS - GRUPOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420116',420116,'CADASTROS - CADASTROS - GÊNEROS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420117',420117,'CADASTROS - CADASTROS - COLEÇÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420118',420118,'CADASTROS - CADASTROS - SUBCATEGORIAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420119',420119,'CADASTROS - CADASTROS - CORES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420120',420120,'CADASTROS - CADASTROS - TAMANHOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460121',460121,'VENDAS - AUTORIZAÇÃO DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460122',460122,'VENDAS - CADASTRAR AUTORIZAÇÃO DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460208',460208,'VENDAS - CASHBACK - TIPO DE ENVIO DE SMS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460405',460405,'VENDAS - PROMOÇÕES - BANCAS DE PROMOÇÃO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460508',460508,'VENDAS - COMISSÕES E METAS - COMISSÕES POR VENDEDOR',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('470114',470114,'FINANCEIRO - CONTAS A PAGAR - PROVISÕES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570127',570127,'MARKETPLACE - ATRIBUIR REGRAS DE COMISSÃO E FRETE',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('570206',570206,'MARKETPLACE - AVANÇADO - CONFIGURAÇÃO DE MARKETPLACE AVANÇADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490213',490213,'RELATÓRIOS - ESTOQUE - ESTOQUE VENDAS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490312',490312,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - COMPRAS DETALHADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('490313',490313,'RELATÓRIOS - COMPRAS E RECEBIMENTOS - RECEBIMENTO DETALHADO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('500206',500206,'FUNCIONÁRIOS - FOLHA DE PAGAMENTO - DESPESAS COM FUNCIONÁRIOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460509',460509,'VENDAS - COMISSÕES E METAS - VENDEDORES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460510',460510,'VENDAS - COMISSÕES E METAS - GRUPOS DE VENDEDORES',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460310',460310,'VENDAS - CUPOM DE DESCONTO - CUPONS DE DESCONTO',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('460311',460311,'VENDAS - CUPOM DE DESCONTO - CUPONS DE DESCONTO EM R$',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420121',420121,'CADASTROS - CADASTROS - SEXOS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420122',420122,'CADASTROS - CADASTROS - ESTADOS CIVIS',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420123',420123,'CADASTROS - CADASTROS - TIPOS DE RESIDÊNCIA',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420124',420124,'CADASTROS - CADASTROS - GRUPOS DE CLIENTES 1',1)
GO
insert into acesso_opcao (codigo,cod_principal,descricao,permitir) values ('420125',420125,'CADASTROS - CADASTROS - GRUPOS DE CLIENTES 2',1)
GO
-- The options' menu principals (a new ribbon item's option goes above this line).
insert into acesso_principal (codigo,descricao,permitir) select cod_principal,descricao,1 from acesso_opcao where cod_principal not in (select codigo from acesso_principal)
GO

-- The states (abbreviation, name, IBGE code) and their rates, 0 until the user sets them.
insert into a_estado (codigo,sigla,descricao,codigoufibge) values
(1,'AC','Acre',12),
(2,'AL','Alagoas',27),
(3,'AM','Amazonas',13),
(4,'AP','Amapá',16),
(5,'BA','Bahia',29),
(6,'CE','Ceará',23),
(7,'DF','Distrito Federal',53),
(8,'ES','Espírito Santo',32),
(9,'GO','Goiás',52),
(10,'MA','Maranhão',21),
(11,'MG','Minas Gerais',31),
(12,'MS','Mato Grosso do Sul',50),
(13,'MT','Mato Grosso',51),
(14,'PA','Pará',15),
(15,'PB','Paraíba',25),
(16,'PE','Pernambuco',26),
(17,'PI','Piauí',22),
(18,'PR','Paraná',41),
(19,'RJ','Rio de Janeiro',33),
(20,'RN','Rio Grande do Norte',24),
(21,'RO','Rondônia',11),
(22,'RR','Roraima',14),
(23,'RS','Rio Grande do Sul',43),
(24,'SC','Santa Catarina',42),
(25,'SE','Sergipe',28),
(26,'SP','São Paulo',35),
(27,'TO','Tocantins',17)
GO
insert into nfe_estados (codigo,sigla,icms,icmslocal,icmsinter,ainterna,ainterestadual,adif,fcp,valorfcp,valorinterfcp,valordif,icmsdevolucao) values
(1,'AC',0,0,0,0,0,0,0,0,0,0,0),
(2,'AL',0,0,0,0,0,0,0,0,0,0,0),
(3,'AM',0,0,0,0,0,0,0,0,0,0,0),
(4,'AP',0,0,0,0,0,0,0,0,0,0,0),
(5,'BA',0,0,0,0,0,0,0,0,0,0,0),
(6,'CE',0,0,0,0,0,0,0,0,0,0,0),
(7,'DF',0,0,0,0,0,0,0,0,0,0,0),
(8,'ES',0,0,0,0,0,0,0,0,0,0,0),
(9,'GO',0,0,0,0,0,0,0,0,0,0,0),
(10,'MA',0,0,0,0,0,0,0,0,0,0,0),
(11,'MG',0,0,0,0,0,0,0,0,0,0,0),
(12,'MS',0,0,0,0,0,0,0,0,0,0,0),
(13,'MT',0,0,0,0,0,0,0,0,0,0,0),
(14,'PA',0,0,0,0,0,0,0,0,0,0,0),
(15,'PB',0,0,0,0,0,0,0,0,0,0,0),
(16,'PE',0,0,0,0,0,0,0,0,0,0,0),
(17,'PI',0,0,0,0,0,0,0,0,0,0,0),
(18,'PR',0,0,0,0,0,0,0,0,0,0,0),
(19,'RJ',0,0,0,0,0,0,0,0,0,0,0),
(20,'RN',0,0,0,0,0,0,0,0,0,0,0),
(21,'RO',0,0,0,0,0,0,0,0,0,0,0),
(22,'RR',0,0,0,0,0,0,0,0,0,0,0),
(23,'RS',0,0,0,0,0,0,0,0,0,0,0),
(24,'SC',0,0,0,0,0,0,0,0,0,0,0),
(25,'SE',0,0,0,0,0,0,0,0,0,0,0),
(26,'SP',0,0,0,0,0,0,0,0,0,0,0),
(27,'TO',0,0,0,0,0,0,0,0,0,0,0)
GO
-- Modalidade do frete: o código vai como modFrete no XML da NF-e.
insert into nfe_frete (codigo,descricao) values
(0,'Por conta do remetente (CIF)'),
(1,'Por conta do destinatário (FOB)'),
(2,'Por conta de terceiros'),
(3,'Transporte próprio do remetente'),
(4,'Transporte próprio do destinatário'),
(9,'Sem ocorrência de transporte')
GO
