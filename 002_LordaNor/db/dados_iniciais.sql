-- Rows the start needs. No row here authorizes a computer or activates a licence or a store:
-- computadores, controle and licenca stay empty and the store is not active (loja.ativo = 0).

insert into parametros (codigo,alertatransferenciadias,alteracaoprecofechacaixa,alteraprecoauto,alteraprecotroca,baixa_retroativa,buscaclientenome,clientetroca,controle_pontos,customediaponderada,descontovaleautomatico,descontovaleautomaticopromo,descricaoitemnfe,descricaopadraoextrato,diascupomtroca,diavale,estoque_geral,exibirfotopdv,extensaovale,fase_reforma_tributaria,impcomprovantefunc,impressaogerencial,lancapagarconciliacao,link_atualizacao,manifestarauto,margem_modelocor,margem_recebimento,marketplace,maxparcelasvale,obspedidovenda,obssacolacliente,ordemimpressaocupom,pedcompra_usarultimocusto,qtddiasmovimentocaixa,qtddiasrelatorio,recebimentocompleto,restricao_consulta_loja,sistema_anterior,statusinicialpedcompra,stringcodigostef,tamanhomotivo,tamanhomotivovendaex,tcompramaximo,tcompraminimo,tipo_transferencia_auto,tipoexportargrid,tiporecebimentocompra,transfcaixamesmodia,usarcodigoean,versaoloja,versaoservidor,nomerede,nomeetiqueta,tipofotoproduto,produtofracionado,pesodiaweb)
values (1,0,0,'',0,0,'',0,0,0,0,0,0,0,0,0,0,0,0,'',0,0,'','',0,0,0,0,0,'','',0,0,0,0,'',0,0,0,'',0,0,0,0,0,0,0,'',0,'','9.3.1','','',0,0,0)
GO
insert into digital_parametros (codigo,flagfotos,flagpagar,flagfuncionarios,pastafotos,pastapagar,pastafuncionarios,pastacrediario,pastadigital)
values (1,0,0,0,'','','','','')
GO
insert into mp_parametros (codigo,auto_codlojaprioridade,auto_confirmaprioridade,auto_direcionaatende,auto_direcionapedido,auto_direcionatransfere,auto_emiteprioridade,auto_fulfillment,auto_prioridade,auto_qtdemissaoatende,auto_qtdemissaoprioridade,auto_redirecinar_recusas,canallojas,cancelamentofullautomatico,cfopdentroe,cfopforae,cod_formapagto,cod_lojavirtual,computador_estoque,computador_sincronizacao,diasbuscacancelamentofull,enviosmspedidointerno,estoqueautomatico,exibirvalordanfe,ftp_caminho,ftp_compactar,ftp_host,ftp_imagem,ftp_senha,ftp_usuario,itemdanfeetiqueta,margemdiferenciadalojas,margempadraolojas,msgsmspedidointerno,pedidosentrelojas,sincro_estoque_ativo,sincro_pedido_ativo,sincro_pedido_data,tipoitemnfe,nomeatrib01,nomeatrib02,nomeatrib03,nomeatrib04,nomeatrib05,nomeatrib06,nomeatrib07,nomeatrib08,pt_clientid,pt_clientsecret,pt_apiuser,pt_apisecret,mp_avancado,bloqueioavancado,skuantigo,igualarprecos,usarmargemdif,margempadrao,margemdif,percentualdivergencia)
values (1,NULL,0,0,0,0,0,0,0,0,0,0,0,0,NULL,NULL,NULL,NULL,NULL,NULL,30,0,0,0,'',0,'','','','','',0,0,'',0,0,0,'','','Atributo 1','Atributo 2','Atributo 3','Atributo 4','Atributo 5','Atributo 6','Atributo 7','Atributo 8','','','','',0,0,0,0,'',0,0,0)
GO
insert into loja (alteracaoprecofechacaixa,alteraprecotroca,atacado_combo,atacado_desconto,atacado_multiplos,atacado_qtdminimo,atacado_usar,atacado_vlminimo,ativo,ativoretaguarda,bairro,banca_autorizacao,bloqueiavenda,boavistaintegrado,boavistasenha,boavistausuario,cep,cfop,cfopst,chaveacesso,cidade,cidadeibge,clientetroca,cnpj,cod_regime,cod_tipomsg,cod_wa,codigocliente,codigoempresa,codigoibge,cofins_aliquota,cofins_aliquotast,cofins_cst,cofins_cstst,complemento,comunica,cpf,deposito,desconto,descontosupervisor,descontovaleautomatico,descontovaleautomaticopromo,descontovm,dias_alteracao,dias_cancelamento,dias_corrigirdata,dias_corrigirvalor,dias_excluirnota,dias_reabertura,dias_transferircaixa,diretorio_raiz,email,emitenfemp,estado,exibircasaloja,exibirfotopdv,fantasia,fantasiasped,fone,fonesmsdesconto1,fonesmsdesconto2,fonesmsmp1,fonesmsmp2,homologacao,icms_aliquota,icms_aliquotast,icms_cst,icms_cstst,ie,impressaogerencial,inventario_inicial,letra_raiz,logradouro,lojamovestoque,naogerarcomunicacao,nomeetiqueta,numero,obspedidovenda,obssacolacliente,obssat,ordemimpressaocupom,periodorelatorioloja,permitetrocadinheiro,pis_aliquota,pis_aliquotast,pis_cst,pis_cstst,prefixo_parcelamento,qtddiasmovimentocaixa,qtddiasrelatorio,razao,razaonfe,regime_tributario,rg,serie,siglaloja,subtitulo_pedido,tamanhomotivo,tamanhomotivovendaex,tipologradouro,titulo_pedido,ultimanota,usaestoquemp,usarcodigoean,versaoloja,vias_pedido,arquivoini,ativardistribuicao,ultimoretornodistribuicao,ultnsu,maxnsu)
values (0,0,0,0,0,0,0,0,0,0,'','','',0,'','','','','','','',0,0,'',NULL,NULL,NULL,NULL,NULL,NULL,0,0,'','','',0,'',0,0,0,0,0,0,0,0,0,0,0,0,0,0,'',0,'','',0,'LOJA 1','','','','','','',1,0,0,'','','',0,0,'','','0',0,'LOJA 1','','','','',0,0,0,0,0,'','','',0,0,'LOJA 1','','','',0,'L1','',0,0,'','',0,0,0,'',0,'',0,'',0,0)
GO
insert into usuario_tipo (codigo,descricao,marcar) values (1,'ADMINISTRADOR',0)
GO
insert into usuario_tipo (codigo,descricao,marcar) values (2,'USUÁRIO',0)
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
