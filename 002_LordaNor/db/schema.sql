-- Tables the program reads and writes (T-SQL), as atualiza_versao_sistema leaves them up to version 930.
-- The rows the start needs are in dados_iniciais.sql.

create table a_ecivil (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table a_endereco (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table a_estado (
  codigo int primary key,
  sigla varchar(2),
  descricao varchar(50),
  codigoufibge int
)
GO
create table a_fone (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table a_sexo (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table acesso_botao (
  botao int,
  guia int,
  opcao int,
  tipoacesso int,
  codigo int identity(1,1)
)
GO
create table acesso_botao_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_acesso_botao int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table acesso_listabotoes (
  codigo int identity(1,1) primary key,
  botao int,
  descricao varchar(50),
  guia int,
  opcao int,
  tipoacessogeral int
)
GO
create table acesso_listaopcoes (
  codigo int identity(1,1) primary key,
  descricao varchar(50),
  guia int,
  maquina_adm int,
  maquina_caixa int,
  maquina_pdv int,
  opcao int,
  velmerex bit
)
GO
create table acesso_opcao (
  codigo varchar(100) primary key,
  cod_principal int,
  descricao varchar(100),
  permitir bit
)
GO
create table acesso_opcoes (
  guia int,
  opcao int,
  tipoacesso int,
  tipomaquina int,
  codigo int identity(1,1)
)
GO
create table acesso_opcoes_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_acesso_opcoes int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table acesso_personalizado (
  codigo int identity(1,1) primary key,
  descricao varchar(30)
)
GO
create table acesso_personalizado_item (
  cod_acessoprincipal int,
  cod_menu int,
  cod_ordem int
)
GO
create table acesso_personalizado_usuario (
  cod_menu int,
  cod_usuario int,
  restrito bit
)
GO
create table acesso_principal (
  codigo int primary key,
  descricao varchar(100),
  grupo varchar(100),
  ordem int,
  permitir bit
)
GO
create table acesso_usuario_opcao (
  cod_opcao int,
  cod_usuario int
)
GO
create table acesso_usuario_principal (
  cod_principal int,
  cod_usuario int
)
GO
create table apoioendereco (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table auxcred (
  codigo int identity(1,1) primary key,
  codcontrato int,
  codparcela int,
  pagamento date,
  juros decimal(18,4),
  valorpago decimal(18,4),
  loja int
)
GO
create table banca_cabec (
  codigo int primary key,
  cod_loja int,
  descricao varchar(100)
)
GO
create table banca_item (
  cod_banca int,
  cod_produto int,
  precobruto decimal(18,4),
  precoliquido decimal(18,4)
)
GO
create table caixa_operacoes (
  codigo int primary key,
  cod_caixa int,
  cod_loja int,
  cod_movimento int,
  cod_tipo int,
  dtoperacao date,
  estacao varchar(100),
  obs varchar(100),
  vlliquido decimal(18,4)
)
GO
create table categoria (
  codigo int identity(1,1) primary key,
  descricao varchar(100),
  ncmpadrao varchar(100),
  pontos int,
  tributos_aproximados decimal(18,4),
  ordem int
)
GO
create table categoria_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_categoria int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table cb_cabec (
  codigo int identity(1,1) primary key,
  celatual varchar(100),
  cod_cliente int,
  cod_lojacb int,
  cod_status int,
  cod_tipomsg int,
  dtefetiva date,
  dtemissao date,
  dtvalidade date,
  vlemissao decimal(18,4),
  vlvenda decimal(18,4),
  cod_tipo int,
  codigocb varchar(20),
  hremissao time,
  celemissao varchar(15),
  percentualmincabec decimal(18,4),
  cashbackreativado bit,
  vlemissaoinicial decimal(18,4),
  cod_cupom int
)
GO
create table cb_cupomdesconto (
  codigo int identity(1,1) primary key,
  ativo bit,
  cod_categoria int,
  cod_marca int,
  cod_tipomsg int,
  desconto decimal(18,4),
  descricao varchar(30),
  dtcriacao datetime,
  validadedias int,
  compraminima decimal(18,4),
  cupomreais bit
)
GO
create table cb_mensagem (
  codigo int identity(1,1) primary key,
  celmensagem varchar(15),
  cod_cabec int,
  cod_tipomsg int,
  dtmensagem datetime,
  hrmensagem time,
  msgextra int
)
GO
create table cb_parametros (
  codigo int primary key,
  arredondar int,
  canalpadrao int,
  coeficientecupomreais decimal(18,4) default 1,
  considerarvendadesconto varchar(100),
  cupommax decimal(18,4),
  cupommin decimal(18,4),
  cupomvalidade int,
  diasvencidoreativa int,
  enviosmslocal bit,
  liberausomesmodia bit,
  limite int,
  limitemaximo int,
  percentualmin decimal(18,4),
  percentualminreativado decimal(18,4),
  permiteparcial bit,
  permitirparafuncionario bit,
  utilizacaomultipla int,
  validadedias int,
  validadediasreativado int,
  vlcashmin decimal(18,4),
  vlvendamin decimal(18,4),
  usuario varchar(100),
  senha varchar(100)
)
GO
create table cb_retornosms (
  codigo int identity(1,1) primary key,
  codretorno varchar(3),
  mensagem varchar(200),
  msgretorno varchar(4)
)
GO
create table cb_status (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table cb_tipomensagem (
  codigo int identity(1,1) primary key,
  ativo bit,
  canalenvio int,
  cod_tipo int,
  descricao varchar(25),
  msginicial bit,
  texto varchar(200)
)
GO
create table cb_wa (
  codigo int identity(1,1) primary key,
  apikey varchar(100),
  descricao varchar(100),
  fonekey varchar(100)
)
GO
create table clientes (
  codigo int identity(1,1) primary key,
  bairro varchar(40),
  bloqueiosms bit default 0,
  celvalidado bit,
  cep varchar(9),
  cidade varchar(40),
  cnpj varchar(18),
  cod_escolaridade int,
  cod_lojacadastro int,
  cod_nacionalidade int,
  cod_statuscrediario int default 1,
  cod_tiporesidencia int,
  cod_usuariocadastro int,
  codcelvalidado int,
  codecivil int,
  codgrupo1 int default 1,
  codgrupo2 int default 1,
  codpessoa int,
  codsexo int,
  complemento varchar(20),
  contato varchar(40),
  contatocom varchar(100),
  cpf varchar(14),
  cpfconjuge varchar(14),
  cpt varchar(12),
  cptserie varchar(10),
  datacadastro datetime,
  datacadastroincial datetime default getdate(),
  dataultimocontato date,
  diames varchar(5),
  dtcelvalidacao datetime,
  email varchar(50),
  estado varchar(2),
  fantasia varchar(40),
  foneamigo varchar(100),
  fonecelular varchar(15),
  fonecom varchar(15),
  foneres varchar(15),
  logradouro varchar(60),
  nascconjuge datetime,
  nascimento datetime,
  naturalcidade varchar(40),
  naturalestado varchar(2),
  negativado int default 0,
  nome varchar(60),
  nomeamigo varchar(100),
  nomeconjuge varchar(60),
  nomemae varchar(60),
  nomepai varchar(60),
  numero varchar(10),
  obs varchar(200),
  obscrediario varchar(100),
  qtdfilhos int,
  rg_data datetime,
  rg_numero varchar(15),
  rg_orgao varchar(10),
  temporesidencia varchar(15),
  tipologradouro varchar(10),
  valoraluguel decimal(18,4),
  exclusaolgpd bit default 0,
  filtroextra bit
)
GO
create table clientes_configura (
  codigo int primary key,
  codecivil varchar(100),
  codgrupo1 varchar(100),
  codgrupo2 varchar(100),
  codsexo varchar(100),
  descricaogrupo1 varchar(100),
  descricaogrupo2 varchar(100),
  diames varchar(100),
  email varchar(100),
  endereco varchar(100),
  fonecelular varchar(100),
  fonecom varchar(100),
  foneres varchar(100),
  nascimento varchar(100),
  obs varchar(100)
)
GO
create table clientes_ecivil (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table clientes_enderecos (
  bairro varchar(40),
  cep varchar(9),
  chave int,
  cidade varchar(40),
  codcli int,
  codtipoendereco int,
  complemento varchar(20),
  endereco varchar(100),
  estado varchar(2),
  logradouro varchar(60),
  numero varchar(10),
  obs varchar(100),
  padrao bit,
  tipologradouro varchar(10)
)
GO
create table clientes_escolaridade (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table clientes_fones (
  chave int,
  codcli int,
  codtipofone int,
  fone varchar(20),
  obs varchar(100)
)
GO
create table clientes_grupo1 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table clientes_grupo2 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table clientes_internet (
  chave int,
  codcli int,
  internet varchar(50),
  obs varchar(100)
)
GO
create table clientes_nacionalidade (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table clientes_pessoa (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table clientes_renda (
  chave int,
  codcli int,
  codcomprovante int,
  codtiporenda int,
  codtipotrabalho int,
  obs varchar(100),
  valor decimal(18,4)
)
GO
create table clientes_sexo (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table clientes_statuscrediario (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table clientes_tipocomprovarenda (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table clientes_tiporenda (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table clientes_tiporesidencia (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table clientes_tipotrabalho (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table co_adm (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table co_admloja (
  codigo int identity(1,1) primary key,
  cod_adm int,
  cod_loja int,
  estabelecimento varchar(30)
)
GO
create table co_arquivo (
  codigo int identity(1,1) primary key,
  cod_adm int,
  cod_loja int,
  cod_status int,
  cod_tipo int,
  cod_usuario int,
  dtarquivo datetime,
  dtfinal datetime,
  dtinicio datetime,
  dtleitura datetime,
  nome varchar(50),
  qtd int,
  qtdconciliado int,
  vlconciliado decimal(18,4),
  vlliquido decimal(18,4)
)
GO
create table co_bandeira (
  codigo int identity(1,1) primary key,
  cod_adm int,
  cod_bandeira int,
  descricao varchar(15),
  cod_bandeiraletra varchar(100) default ''
)
GO
create table co_bandeiraletradc (
  codigo int primary key,
  descricao varchar(50),
  cod_bandeiraletra varchar(100) default '',
  dc varchar(1)
)
GO
create table co_parcelas (
  codigo int identity(1,1) primary key,
  cod_transacao int,
  dtvencimento datetime,
  nparcela int,
  parcelacompleta varchar(100),
  plano int,
  taxa decimal(18,4),
  vlbruto decimal(18,4),
  vlliquido decimal(18,4),
  vltaxa decimal(18,4)
)
GO
create table co_statusarquivo (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table co_statustransacao (
  codigo int primary key,
  descricao varchar(20)
)
GO
create table co_tipoarquivo (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table co_tolerancia (
  codigo int primary key,
  valor decimal(18,4),
  dias int,
  valor02 decimal(18,4),
  dias02 int,
  valor03 decimal(18,4),
  dias03 int
)
GO
create table co_transacao (
  codigo int identity(1,1) primary key,
  cod_arquivo int,
  cod_bandeira int,
  cod_loja int,
  cod_status int,
  codigoauxiliar varchar(100),
  dc varchar(1),
  dtemissao datetime,
  ncartao varchar(20),
  nsu varchar(20),
  qtdparcelas int,
  taxa decimal(18,4),
  tipotef varchar(1),
  vlliquido decimal(18,4),
  vltaxa decimal(18,4),
  vltransacao decimal(18,4)
)
GO
create table colecao (
  codigo int identity(1,1) primary key,
  descricao varchar(50)
)
GO
create table comprador (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table computadores (
  codigo int identity(1,1) primary key,
  autorizado bit,
  mensagemestoquemp bit default 0,
  nome varchar(20),
  serie varchar(50)
)
GO
create table controle (
  codigo int identity(1,1) primary key,
  codigocliente int,
  registro varchar(20),
  licenca varchar(10),
  serie varchar(50)
)
GO
create table cor (
  codigo int identity(1,1) primary key,
  cor_aux varchar(100),
  descricao varchar(100)
)
GO
create table cota_comprador (
  codigo int identity(1,1) primary key,
  ano int,
  cod_comprador int,
  cota decimal(18,4),
  mes int
)
GO
create table cp_ccusto (
  codigo int identity(1,1) primary key,
  cod_cc int,
  cod_ccloja int,
  cod_loja int,
  descricao varchar(100),
  rateio bit,
  vlrateio decimal(18,4),
  ativo bit default 1
)
GO
create table cp_contacorrente (
  codigo int primary key,
  descricao varchar(100),
  ativo bit
)
GO
create table cp_contacorrenteconcilia (
  cod_conta int,
  cod_loja int,
  cod_vendapagto int
)
GO
create table cp_descricaoextrato (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table cp_extrato (
  codigo int identity(1,1) primary key,
  cod_cc int,
  cod_titulo int,
  cod_usuario int,
  data smalldatetime,
  descricao varchar(100),
  hora varchar(100),
  saldo decimal(18,4),
  tipodc varchar(100),
  valorc decimal(18,4),
  valord decimal(18,4)
)
GO
create table cp_formapagto (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table cp_grupo (
  codigo int identity(1,1) primary key,
  ativo bit,
  cod_grupodre int,
  descricao varchar(100),
  mercadoria varchar(100),
  ordem int
)
GO
create table cp_grupodre (
  codigo int primary key,
  descricao varchar(50),
  ordem int
)
GO
create table cp_localtitulo (
  codigo int primary key,
  descricao varchar(100),
  pendente bit default 0
)
GO
create table cp_nota (
  codigo int identity(1,1) primary key,
  automatico varchar(100),
  chaveacesso varchar(100),
  chavecnpj int,
  cod_caixaoperacoes int,
  cod_ccusto int,
  cod_fornecedor int,
  cod_grupo int,
  cod_pedido int,
  cod_statusconferencia int default 0,
  cod_subgrupo int,
  cod_usuario int,
  dtemissao date,
  dtlanca date,
  nota varchar(100),
  obs varchar(100),
  vlbruto decimal(18,4),
  vldesconto decimal(18,4),
  vlliquido decimal(18,4),
  cod_funcpdfuncionario int
)
GO
create table cp_notapedido (
  cod_pedido int,
  cod_nota int
)
GO
create table cp_provisaocab (
  codigo int identity(1,1) primary key,
  cod_ccusto int,
  cod_grupo int,
  cod_subgrupo int,
  dtlanca date,
  dtprimeirovencimento date,
  dtultimovencimento date,
  obs varchar(100),
  qtdparcelas int,
  tipodc varchar(100),
  vlliquido decimal(18,4)
)
GO
create table cp_provisaodet (
  cod_nota int,
  dtvencimento date,
  nparcela int,
  vloriginal decimal(18,4),
  codigo int identity(1,1)
)
GO
create table cp_statustitulo (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table cp_subgrupo (
  codigo int identity(1,1) primary key,
  ativo bit default 1,
  cod_grupo int,
  cod_subgrupodre int,
  descricao varchar(100),
  iddre varchar(100) default '0',
  incidencia int,
  mercadoria bit default 0
)
GO
create table cp_subgrupodre (
  codigo int primary key,
  descricao varchar(50),
  cod_grupo int
)
GO
create table cp_titulo (
  codigo int identity(1,1) primary key,
  cod_cc int,
  cod_formapagto int,
  cod_local int,
  cod_nota int,
  cod_status int,
  cod_statusconferenciatitulo int default 0,
  cod_usuariobaixa int,
  documento varchar(100),
  dtbaixa date,
  dtincidencia date,
  dtpagamento date,
  dtvencimento date,
  extra varchar(100),
  nparcela int,
  titulo varchar(100),
  vldesconto decimal(18,4),
  vljuros decimal(18,4),
  vloriginal decimal(18,4),
  vlpago decimal(18,4)
)
GO
create table cred_acordo (
  codcontrato int,
  codcontratonovo int,
  codparcela int
)
GO
create table cred_analise (
  codigo int identity(1,1) primary key,
  acsp_restricao varchar(max),
  acsp_score varchar(max),
  codcli int,
  codloja int,
  codorigem int,
  codusuario int,
  data datetime,
  limitec decimal(18,4),
  limites decimal(18,4),
  restricao int,
  score int,
  usuario_descricao varchar(100)
)
GO
create table cred_aumentoliquidacao (
  codigo int identity(1,1) primary key,
  aumento decimal(18,4),
  final int,
  inicio int,
  maxatraso int
)
GO
create table cred_chamado (
  codigo int identity(1,1) primary key,
  codcli int,
  codstatus int,
  codtipo int,
  codusuario int,
  datacadastro date,
  datacontato date,
  descricao varchar(100),
  hrcadastro datetime default getdate()
)
GO
create table cred_contrato (
  codigo int identity(1,1) primary key,
  codcli int,
  codloja int,
  codplano int,
  codstatus int,
  codusuario int,
  dtemissao datetime,
  hremissao time,
  ncontrato varchar(15),
  qtdparcelas int,
  tipoacordo int,
  vlcompra decimal(18,4),
  vlentrada decimal(18,4),
  vljuros decimal(18,4),
  vlsaldo decimal(18,4),
  vltac decimal(18,4),
  vltotal decimal(18,4)
)
GO
create table cred_faixaacordoavista (
  codigo int identity(1,1) primary key,
  desconto decimal(18,4),
  final int,
  inicio int
)
GO
create table cred_faixaacordoparcelado (
  codigo int identity(1,1) primary key,
  desconto decimal(18,4),
  final int,
  inicio int
)
GO
create table cred_faixajuros (
  codigo int identity(1,1) primary key,
  final int,
  inicio int,
  vjuros decimal(18,4)
)
GO
create table cred_faixascore (
  codigo int identity(1,1) primary key,
  final int,
  inicio int,
  l1com decimal(18,4),
  l1sem decimal(18,4),
  l2com decimal(18,4),
  l2sem decimal(18,4)
)
GO
create table cred_faixasrenda (
  codigo int identity(1,1) primary key,
  final decimal(18,4),
  inicio decimal(18,4),
  percentual1c decimal(18,4),
  percentual1s decimal(18,4),
  percentual2c decimal(18,4),
  percentual2s decimal(18,4)
)
GO
create table cred_origem (
  codigo int primary key,
  descricao varchar(20)
)
GO
create table cred_parametros (
  codigo int identity(1,1) primary key,
  acordodeacordo bit,
  alteravalorcaixa bit,
  alteravalormargem decimal(18,4),
  alteravencecaixa bit,
  alteravencemargem int,
  diasvalidadecel int,
  facordoparcelado bit,
  fatrasoaberto bit,
  fidade bit,
  fimpautorizacao bit,
  fimpcarne bit,
  fimpcontrato bit,
  fmaioratraso bit,
  fmediaatraso bit,
  frenda bit,
  fvendeemacordo bit,
  imppagtolojaseparado bit,
  limite1c decimal(18,4),
  limite1s decimal(18,4),
  limite2c decimal(18,4),
  limite2s decimal(18,4),
  limitealteravencimento int,
  maxparcela decimal(18,4),
  maxvalor decimal(18,4),
  minparcela decimal(18,4),
  minvalor decimal(18,4),
  modeloautorizacao int,
  modeloautorizacaoa int,
  modelocarne int,
  modelocarnea int,
  modelocontrato int,
  modelocontratoa int,
  modeloquitacaoa int,
  tipoanalisecliente int,
  tipocalculo int,
  usarpreanalise bit,
  vacordoparcelado int,
  validacaocelativa bit,
  validadeconsulta int,
  vatrasoaberto int,
  vidade int,
  vldiasmulta int,
  vliniciocontagem int,
  vlmulta decimal(18,4),
  vmaioratraso int,
  vmediaatraso int,
  vrenda decimal(18,4),
  controlecheque bit
)
GO
create table cred_parcela (
  codigo int identity(1,1) primary key,
  codcontrato int,
  codlojapagto int,
  codstatus int,
  descrparcela varchar(10),
  dtpagamento datetime,
  dtvencimento datetime,
  hrpagamento time,
  liberajuros int,
  liberamulta int,
  ndoc varchar(100),
  nparcela int,
  protesto int default 1,
  tipoentrada int,
  valor decimal(18,4),
  valorprotesto decimal(18,4) default 0,
  vldesconto decimal(18,4),
  vljuros decimal(18,4),
  vlmulta decimal(18,4),
  vlpago decimal(18,4)
)
GO
create table cred_planos (
  codigo int identity(1,1) primary key,
  codstatus int,
  coefprimeiraparcela int,
  descricao varchar(25),
  incidetac1 int,
  incidetac2 int,
  jurosnovo decimal(18,4),
  jurosrenova decimal(18,4),
  qtdparcelas int,
  tementrada varchar(1),
  usartac1 varchar(1),
  usartac2 varchar(1),
  vlentrada1 decimal(18,4),
  vlentrada2 decimal(18,4),
  vltac1 decimal(18,4),
  vltac2 decimal(18,4)
)
GO
create table cred_planosacordo (
  codigo int identity(1,1) primary key,
  codstatus int,
  descricao varchar(25),
  jurosnovo decimal(18,4),
  qtdparcelas int,
  tementrada varchar(1),
  usartac1 varchar(1),
  vlentrada1 decimal(18,4),
  vltac1 decimal(18,4)
)
GO
create table cred_status (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table cred_statuschamado (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table cred_statusparcela (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table cred_tipochamado (
  codigo int primary key,
  atualiza bit,
  descricao varchar(30),
  novadata bit,
  statuspadrao int
)
GO
create table defeito (
  codigo int primary key,
  cod_status int,
  cod_statusanalise int,
  cod_statuscontato int,
  cod_statuspagamento int,
  codcliente int,
  valorcredito decimal(18,4),
  dtemissao date,
  dtsaida date,
  cod_lojasaida int,
  cod_lojauso int,
  cod_origem int,
  usuario_emissao int,
  usuario_saida int,
  motivo varchar(200),
  analisecliente bit
)
GO
create table defeito_agrupado (
  codigo int identity(1,1) primary key,
  chavecnpjfornecedor int,
  cod_defeito int,
  cod_fornecedor int,
  cod_lojaemissao int,
  cod_status int,
  dtemissao date,
  qtde_pares int,
  tratativa varchar(100) default '',
  usuario_emissao int
)
GO
create table defeito_agrupado_item (
  codigo int identity(1,1) primary key,
  cod_defeito int,
  cod_produto int,
  qtde int
)
GO
create table defeito_item (
  codigo int identity(1,1) primary key,
  cod_defeito int,
  cod_produto int,
  cod_status int,
  qtde int
)
GO
create table defeito_origem (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table defeito_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table defeito_statusanalise (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table defeito_statuscontato (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table defeito_statuspagamento (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table defeito_texto (
  codigo int primary key,
  texto varchar(100)
)
GO
create table desconto_aprovacao (
  codigo int identity(1,1) primary key,
  aprovacao varchar(100),
  cod_loja int,
  cod_produto int,
  cod_status int,
  cod_tipo int,
  data date,
  solicitacao varchar(100),
  vldesconto decimal(18,4),
  vlliquido decimal(18,4),
  vloriginal decimal(18,4),
  pedidointeiro bit
)
GO
create table desconto_itens (
  cod_cabec int,
  cod_produto int,
  qtde int,
  vlliquido decimal(18,4)
)
GO
create table digital_crediario (
  codigo int identity(1,1) primary key,
  cod_cliente int,
  cod_tipodoc int,
  extensao varchar(10),
  obs varchar(100)
)
GO
create table digital_fotos (
  cod_modelo int
)
GO
create table digital_funcionario (
  cod_tipodoc int,
  codfunc int,
  extensao varchar(100),
  obs varchar(100),
  codigo int identity(1,1)
)
GO
create table digital_parametros (
  codigo int primary key,
  flagfotos bit,
  flagpagar bit,
  flagfuncionarios bit,
  pastafotos varchar(100),
  pastapagar varchar(100),
  pastafuncionarios varchar(100),
  pastacrediario varchar(100),
  pastadigital varchar(100)
)
GO
create table digital_tipodoc (
  codigo int identity(1,1) primary key,
  descricao varchar(100),
  obrigatorio bit,
  tipo int,
  tipofoto varchar(100) default '0'
)
GO
create table drasalin_estoque (
  ano varchar(100),
  cod_loja int,
  cod_produto int,
  qtd int
)
GO
create table estoque (
  codigo int identity(1,1) primary key,
  cod_loja int,
  cod_marca int,
  cod_modelo int,
  cod_produto int,
  qtde int
)
GO
create table estoquecc (
  atualizamp bit,
  cod_loja int,
  cod_modelo int,
  cod_produto int,
  cod_relacao int,
  cod_tipo int,
  dtmovimento smalldatetime,
  qtde int
)
GO
create table estoqueccfull (
  cod_contafull int,
  cod_modelo int,
  cod_produto int,
  cod_relacao int,
  cod_tipo int,
  dtmovimento smalldatetime,
  qtde int
)
GO
create table estoquecctipo (
  codigo int primary key,
  descricao varchar(25),
  operacao varchar(1)
)
GO
create table estoquecctipofull (
  codigo int primary key,
  descricao varchar(100),
  operacao varchar(100)
)
GO
create table estoquefull (
  codigo int identity(1,1) primary key,
  cod_contafull int,
  cod_modelo int,
  cod_produto int,
  qtde int
)
GO
create table evolucaopreco (
  cod_modelocor int,
  cod_tipo int,
  cod_usuario int,
  dataaltera date,
  precocusto decimal(18,4),
  precovenda decimal(18,4),
  codigo int identity(1,1)
)
GO
create table evolucaoprecotipo (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table formapagto (
  codigo int identity(1,1) primary key,
  descricao varchar(25),
  qtdevezes int
)
GO
create table formapagto_dias (
  codigo int identity(1,1) primary key,
  cod_formapagto int,
  qtde int
)
GO
create table fornecedor (
  codigo int identity(1,1) primary key,
  cod_pessoa int,
  contato varchar(100),
  datacadastro date,
  fantasia varchar(100),
  obs varchar(100),
  razao varchar(100),
  usarpedcompra bit
)
GO
create table fornecedor_email (
  cod_fornecedor int,
  internet varchar(100),
  obs varchar(100),
  padrao bit
)
GO
create table fornecedor_endereco (
  bairro varchar(100),
  cep varchar(100),
  chave int identity(1,1),
  cidade varchar(100),
  cidadeibge int,
  cnpj varchar(100),
  cod_fornecedor int,
  codtipoendereco int,
  complemento varchar(100),
  cpf varchar(100),
  email varchar(100),
  estado varchar(100),
  ie varchar(100),
  linha1 varchar(100),
  logradouro varchar(100),
  numero varchar(100),
  razao varchar(100),
  rg varchar(100),
  tipologradouro varchar(100)
)
GO
create table fornecedor_fone (
  cod_fornecedor int,
  codtipotelefone int,
  obs varchar(100),
  telefone varchar(100)
)
GO
create table fornecedor_marca (
  codigo int identity(1,1) primary key,
  cod_fornecedor int,
  cod_marca int
)
GO
create table func_cadastro (
  codigo int identity(1,1) primary key,
  admissao datetime,
  bairro varchar(40),
  carteiratrabalho varchar(30),
  cep varchar(9),
  cidade varchar(40),
  cod_cc int,
  cod_ecivil int,
  cod_escolaridade int,
  cod_funcao int,
  cod_horario int,
  cod_lojaregistro int,
  cod_lojatrabalho int,
  cod_sexo int,
  cod_status int,
  cod_tipo int,
  cod_vendedor int,
  complemento varchar(20),
  cpf varchar(14),
  demissao datetime,
  dtregistro datetime,
  email varchar(60),
  estado varchar(2),
  fones varchar(60),
  limitehoraextra int,
  logradouro varchar(60),
  motivodemissao varchar(max),
  nascimento datetime,
  naturalidade varchar(60),
  nome varchar(60),
  nomemae varchar(60),
  nomepai varchar(60),
  numero varchar(10),
  obs varchar(max),
  optbloqueiovm bit,
  optvaletransporte bit,
  pensaoalimenticia bit,
  pis varchar(30),
  rg_data datetime,
  rg_numero varchar(15),
  salario decimal(18,4),
  tipologradouro varchar(10),
  tituloeleitor varchar(100),
  vmlimite decimal(18,4)
)
GO
create table func_escolaridade (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table func_feriadocab (
  codigo int primary key,
  descricao varchar(100),
  dtferiado date
)
GO
create table func_feriadodet (
  cod_cabec int,
  cod_loja int
)
GO
create table func_funcao (
  codigo int identity(1,1) primary key,
  descricao varchar(100),
  vendedor bit default 0
)
GO
create table func_horario (
  descricao varchar(100),
  linha1 varchar(100),
  linha2 varchar(100),
  linha3 varchar(100),
  codigo int identity(1,1)
)
GO
create table func_hrextra (
  codfunc int,
  dthrextra datetime,
  hrm1 varchar(5),
  hrm2 varchar(5),
  hrt1 varchar(5),
  hrt2 varchar(5),
  minutos int,
  coef decimal(18,4)
)
GO
create table func_liberaimpressao (
  cod_loja int,
  tiporecibo int,
  mesref int,
  anoref int,
  codigo int identity(1,1)
)
GO
create table func_ocorrencias (
  cod_tipo int,
  codfunc int,
  descricao varchar(100),
  dtfinal date,
  dtinicio date,
  chave int identity(1,1)
)
GO
create table func_pd (
  codigo int identity(1,1) primary key,
  cod_formapagto int,
  cod_local int,
  cod_subgrupo int,
  cod_tipopd int,
  descricao varchar(100),
  lojavisualiza bit,
  pd varchar(100),
  idfolha int,
  idpd varchar(100) default ''
)
GO
create table func_pdfuncionario (
  anoref int,
  chave int identity(1,1),
  cod_lojalanca int,
  cod_pd int,
  codcancela varchar(100),
  codfunc int,
  codlanca int,
  emissao date,
  liquidado varchar(100),
  mesref int,
  obs varchar(100),
  tiporecibo int,
  valor decimal(18,4),
  vencimento date,
  grupovm int
)
GO
create table func_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table func_tipo (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table func_tipoocorrencia (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table func_tipopd (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table genero (
  codigo int identity(1,1) primary key,
  descricao varchar(100),
  mpdescricao varchar(100) default ''
)
GO
create table grade (
  codigo int identity(1,1) primary key,
  descricao varchar(100),
  nome varchar(100)
)
GO
create table gradetamanho (
  codigo int identity(1,1) primary key,
  cod_grade int,
  cod_tamanho int,
  qtde int
)
GO
create table grupo (
  codigo int identity(1,1) primary key,
  comissaogrupo decimal(18,4) default 0,
  descricao varchar(100),
  mpdescricao varchar(100) default ''
)
GO
create table inventario (
  codigo int identity(1,1) primary key,
  cod_loja int,
  cod_usuario int,
  data date,
  inventario_inicial int
)
GO
create table inventario_config (
  codigo int identity(1,1) primary key,
  campo_inicio int,
  codigo_pinicial int,
  codigo_tamanho int,
  qtde_pinicial int,
  qtde_tamanho int,
  separador varchar(1),
  tamanho_linha int,
  tipo_leitura int
)
GO
create table inventario_dif (
  cod_inventario int,
  cod_produto int,
  hora varchar(100),
  qtde_diferenca int
)
GO
create table inventario_mod (
  codigo int identity(1,1) primary key,
  cod_inventario int,
  cod_modelo int
)
GO
create table inventario_online (
  cod_loja int,
  cod_produto int,
  cod_usuario int,
  codigolido varchar(15),
  cor_aux varchar(100),
  datahora datetime,
  descricao_categoria varchar(15),
  descricao_marca varchar(15),
  descricao_modelo varchar(50),
  descricao_tamanho varchar(5),
  descricao_usuario varchar(15),
  qtde int,
  codigo int identity(1,1)
)
GO
create table licenca (
  codigo int identity(1,1) primary key,
  cod_loja int,
  cod_status int,
  cod_tipo int,
  licenca varchar(10),
  serie varchar(50)
)
GO
create table logs (
  chave int,
  cod_loja int,
  cod_origem int,
  cod_tipo int,
  cod_usuario int,
  data date,
  hora varchar(100),
  ndocumento varchar(100),
  codigo int identity(1,1)
)
GO
create table logs_tipo (
  codigo int primary key,
  ativo bit,
  rotina varchar(100),
  descricao varchar(100)
)
GO
create table loja (
  codigo int identity(1,1) primary key,
  alteracaoprecofechacaixa int,
  alteraprecotroca int,
  atacado_combo bit,
  atacado_desconto bit,
  atacado_multiplos bit,
  atacado_qtdminimo int,
  atacado_usar bit default 0,
  atacado_vlminimo decimal(18,4),
  ativo bit,
  ativoretaguarda bit default 1,
  bairro varchar(40) default '',
  banca_autorizacao varchar(1),
  bloqueiavenda varchar(1),
  boavistaintegrado int default 0,
  boavistasenha varchar(10),
  boavistausuario varchar(10),
  cep varchar(9) default '',
  cfop varchar(4) default '',
  cfopst varchar(100) default '',
  chaveacesso varchar(100),
  cidade varchar(40) default '',
  cidadeibge int,
  clientetroca int,
  cnpj varchar(18) default '',
  cod_regime int,
  cod_tipomsg int,
  cod_wa int,
  codigocliente int,
  codigoempresa int,
  codigoibge int,
  cofins_aliquota decimal(18,4) default 0,
  cofins_aliquotast decimal(18,4) default 0,
  cofins_cst varchar(3) default '',
  cofins_cstst varchar(100) default '',
  complemento varchar(20) default '',
  comunica int,
  cpf varchar(100) default '',
  deposito bit,
  desconto decimal(18,4),
  descontosupervisor decimal(18,4),
  descontovaleautomatico decimal(18,4),
  descontovaleautomaticopromo int,
  descontovm decimal(18,4),
  dias_alteracao int,
  dias_cancelamento int,
  dias_corrigirdata int,
  dias_corrigirvalor int,
  dias_excluirnota int,
  dias_reabertura int,
  dias_transferircaixa int,
  diretorio_raiz int,
  dtcomunica datetime,
  dtvenda datetime,
  email varchar(100) default '',
  emitenfemp bit default 0,
  estado varchar(2) default '',
  exibircasaloja varchar(100),
  exibirfotopdv bit,
  fantasia varchar(15),
  fantasiasped varchar(100),
  fone varchar(14) default '',
  fonesmsdesconto1 varchar(100),
  fonesmsdesconto2 varchar(100),
  fonesmsmp1 varchar(100),
  fonesmsmp2 varchar(100),
  homologacao bit default 1,
  ibgeuf int,
  icms_aliquota decimal(18,4) default 0,
  icms_aliquotast decimal(18,4) default 0,
  icms_cst varchar(3) default '',
  icms_cstst varchar(100) default '',
  ie varchar(20) default '',
  impressaogerencial bit,
  inventario_inicial int default 1,
  letra_raiz varchar(100),
  logo image,
  logradouro varchar(60) default '',
  lojamovestoque int default 0,
  naogerarcomunicacao bit,
  nomeetiqueta varchar(10),
  numero varchar(10) default '',
  obspedidovenda varchar(100),
  obssacolacliente varchar(100),
  obssat varchar(100) default '',
  ordemimpressaocupom int,
  periodorelatorioloja int,
  permitetrocadinheiro bit,
  pis_aliquota decimal(18,4) default 0,
  pis_aliquotast decimal(18,4) default 0,
  pis_cst varchar(3) default '',
  pis_cstst varchar(100) default '',
  prefixo_parcelamento varchar(100),
  qtddiasmovimentocaixa int,
  qtddiasrelatorio int,
  razao varchar(60),
  razaonfe varchar(60) default '',
  regime_tributario varchar(1),
  rg varchar(100) default '',
  serie int default 0,
  siglaloja varchar(5),
  subtitulo_pedido varchar(20),
  tamanhomotivo int,
  tamanhomotivovendaex int,
  tipologradouro varchar(10) default '',
  titulo_pedido varchar(20),
  ultimanota int default 0,
  usaestoquemp bit default 0,
  usarcodigoean int,
  versaoloja varchar(10),
  vias_pedido int,
  arquivoini varchar(100) default '',
  ativardistribuicao bit,
  validadepfx date,
  ultimoretornodistribuicao varchar(100),
  ultnsu int,
  maxnsu int,
  horaliberasefaz datetime,
  nfcedetalhada bit default 0,
  lojaimpressaocontrato int,
  dadospfx varchar(max), senhapfx varchar(100), senhapfxcrypto varchar(200), idcsc varchar(100) default '', csc varchar(100) default '', linkqrcode varchar(200) default ''
)
GO
create table loja_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_loja int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table loja_bloqueio_transferencia (
  cod_destino int,
  cod_origem int
)
GO
create table loja_configcomissao (
  calc_atende int,
  calc_base int,
  calc_pa int,
  calc_pecas int,
  calc_tipo int,
  calc_tm int,
  cod_loja int,
  comissaopadrao decimal(18,4),
  pisosalarial decimal(18,4)
)
GO
create table marca (
  codigo int identity(1,1) primary key,
  cnpj varchar(100),
  cod_fornecedorpadrao int,
  descricao varchar(15)
)
GO
create table marca_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_marca int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table mensagem_erro (
  mensagem varchar(200),
  restricao varchar(100)
)
GO
create table metas_loja (
  ano int,
  cod_loja int,
  mes int,
  meta_loja decimal(18,4),
  meta_vendedor decimal(18,4),
  segundameta decimal(18,4),
  terceirameta decimal(18,4)
)
GO
create table metas_loja_compra (
  codigo int identity(1,1) primary key,
  ano int,
  cod_loja int,
  mes int,
  meta_loja decimal(18,4)
)
GO
create table metas_loja_vendedor (
  ano int,
  cod_loja int,
  cod_vendedor int,
  mes int,
  meta_vendedor decimal(18,4)
)
GO
create table modelo (
  codigo int identity(1,1) primary key,
  ativo bit default 1,
  ativomp bit default 0,
  cod_categoria int,
  cod_colecao int,
  cod_genero int,
  cod_grupo int,
  cod_marca int,
  cod_regimeentrada int,
  cod_subcategoria int,
  cod_unidade int,
  descricao varchar(50),
  dtcadastro date,
  grade_vitrine varchar(100),
  iestadual decimal(18,4),
  ifederal decimal(18,4),
  ncm varchar(100),
  picmscompra decimal(18,4),
  tributos_aproximados decimal(18,4)
)
GO
create table modelo_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_modelo int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table modelo_cor (
  codigo int identity(1,1) primary key,
  ativomp bit default 0,
  cod_cor int,
  cod_modelo int,
  cor_aux varchar(100),
  dtrecebeult date,
  eanok bit default 0,
  pontos int default 0,
  precocusto decimal(18,4) default 0,
  precovenda decimal(18,4) default 0,
  precoatacado decimal(18,4),
  precovendainicial decimal(18,4),
  precoparcelado decimal(18,4),
  dtrecebepri date
)
GO
create table modelo_cor_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_modelo_cor int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table modelo_cor_fotos (
  codigo int identity(1,1) primary key,
  cod_modelocor int,
  linkimg01 varchar(100),
  linkimg02 varchar(100),
  linkimg03 varchar(100),
  linkimg04 varchar(100),
  linkimg05 varchar(100),
  linkimg06 varchar(100),
  linkimg07 varchar(100),
  linkimg08 varchar(100),
  linkimg09 varchar(100),
  linkimg10 varchar(100)
)
GO
create table modelo_cor_fotos_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_modelo_cor int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table mp_atrib01 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib02 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib03 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib04 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib05 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib06 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib07 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_atrib08 (
  codigo int identity(1,1) primary key,
  descricao varchar(100)
)
GO
create table mp_autofilaestoque (
  codigo int identity(1,1) primary key,
  cod_produto int,
  skufilho varchar(100),
  quatity int,
  datacriacao datetime default getdate()
)
GO
create table mp_autolojaatende (
  codigo int identity(1,1) primary key,
  auto_confirma bit,
  auto_emitenf bit,
  cod_loja int,
  ordem int,
  rodizio int
)
GO
create table mp_autolojatransfere (
  codigo int identity(1,1) primary key,
  auto_emitenf bit,
  cod_loja int,
  cod_lojadestino int,
  ordem int,
  rodizio int
)
GO
create table mp_canal (
  codigo int primary key,
  auto_confirmadados bit,
  cod_lojaemissaonfe int,
  cod_regra int,
  cod_vendedor int,
  descricao varchar(20),
  logo varchar(100),
  naofazerpicking bit default 0,
  enviararquivoxml bit default 0,
  descricaomp varchar(100),
  existerastreio bit,
  nometabelasku varchar(100) default '',
  bloqueiofatura bit default 0,
  canal_ativo bit default 1
)
GO
create table mp_contacanal (
  codigo int identity(1,1) primary key,
  automatizarsomenteprioridade bit,
  cod_canal int,
  cod_lojaemissaonfe int,
  cod_regra int,
  descricao varchar(50),
  excluir_string varchar(100)
)
GO
create table mp_contafull (
  codigo int identity(1,1) primary key,
  cod_canal int,
  cod_contacanal int,
  cod_regra int,
  descricao varchar(50),
  descricao_canal varchar(100),
  descricao_conta varchar(100)
)
GO
create table mp_filhoantigo (
  codbarras varchar(100),
  cod_modelo int,
  skuantigo varchar(100)
)
GO
create table mp_fretepedidointerno (
  faixafinal decimal(18,4),
  faixainicio decimal(18,4),
  valorfrete decimal(18,4)
)
GO
create table mp_modelo (
  codigo int identity(1,1) primary key,
  altura int,
  atualizado bit default 0,
  categoria varchar(100),
  categoria1 varchar(70),
  categoria2 varchar(70),
  categoria3 varchar(70),
  cest varchar(100),
  cod_atrib01 int,
  cod_atrib02 int,
  cod_atrib03 int,
  cod_atrib04 int,
  cod_atrib05 int,
  cod_atrib06 int,
  cod_atrib07 int,
  cod_atrib08 int,
  cod_estilo int,
  cod_fechamento int,
  cod_material int,
  cod_materialext int,
  cod_modelo int,
  comprimento int,
  descricaomp varchar(max),
  garantia int,
  garantiadescr varchar(100),
  genero varchar(100),
  largura int,
  marca varchar(20),
  modelo varchar(200),
  modelo_ativo bit default 1,
  peso int,
  produtomp varchar(90),
  skuantigo varchar(100) default '',
  usarskuantigo bit default 0,
  bloqueioeditar bit default 0
)
GO
create table mp_modelo_cor (
  codigo int identity(1,1) primary key,
  cod_modelocor int,
  cod_modelomp int,
  cormp varchar(30),
  novoestoque bit,
  padrao bit,
  preco decimal(18,4),
  precoesp decimal(18,4),
  skucorantigo varchar(100)
)
GO
create table mp_modelo_preco (
  cod_canal int,
  cod_modelomp int,
  preco decimal(18,4),
  precoesp decimal(18,4)
)
GO
create table mp_parametros (
  codigo int primary key,
  auto_codlojaprioridade int,
  auto_confirmaprioridade bit,
  auto_direcionaatende int,
  auto_direcionapedido bit,
  auto_direcionatransfere int,
  auto_emiteprioridade bit,
  auto_fulfillment bit,
  auto_prioridade bit,
  auto_qtdemissaoatende int,
  auto_qtdemissaoprioridade int,
  auto_redirecinar_recusas bit,
  canallojas int,
  cancelamentofullautomatico bit default 0,
  cfopdentro int,
  cfopdentrost int,
  cfopdentroe varchar(100),
  cfopfora int,
  cfopforast int,
  cfopforae varchar(100),
  cod_formapagto int,
  cod_lojavirtual int,
  computador_estoque int,
  computador_sincronizacao int,
  consistenciapedidovenda bit default 0,
  diasbuscacancelamentofull int,
  enviosmspedidointerno bit,
  estoqueautomatico bit,
  exibirvalordanfe varchar(1) default 'N',
  ftp_caminho varchar(100),
  ftp_compactar bit,
  ftp_host varchar(100),
  ftp_imagem varchar(100),
  ftp_senha varchar(100),
  ftp_usuario varchar(100),
  itemdanfeetiqueta bit default 0,
  padraodescricao int default 1,
  garantia int,
  garantiadescr varchar(100),
  comprimento decimal(18,4),
  largura decimal(18,4),
  altura decimal(18,4),
  peso decimal(18,4),
  margemdiferenciadalojas int,
  margempadraolojas int,
  msgsmspedidointerno varchar(100),
  pedidosentrelojas bit,
  programa_atualizacao datetime,
  sincro_estoque_ativo bit,
  sincro_estoque_data datetime,
  sincro_pedido_ativo bit,
  sincro_pedido_data varchar(100),
  tipoitemnfe varchar(100),
  nomeatrib01 varchar(30),
  nomeatrib02 varchar(30),
  nomeatrib03 varchar(30),
  nomeatrib04 varchar(30),
  nomeatrib05 varchar(30),
  nomeatrib06 varchar(30),
  nomeatrib07 varchar(30),
  nomeatrib08 varchar(30),
  pt_clientid varchar(100),
  pt_clientsecret varchar(100),
  pt_apiuser varchar(100),
  pt_apisecret varchar(100),
  mp_avancado bit,
  bloqueioavancado bit,
  skuantigo bit,
  igualarprecos bit,
  usarmargemdif varchar(100),
  margempadrao decimal(18,4),
  margemdif decimal(18,4),
  percentualdivergencia decimal(18,4),
  campo_originalid int default 1,
  motivorecusa bit default 0,
  lojarecusatransferencia bit default 0,
  lojaemitenfe varchar(1) default 'N',
  verpdf varchar(1) default 'N',
  fonteetiquetapostagem int default 1,
  hub_integracao int default 1,
  dataregistrovenda int default 1,
  converter_kg bit default 0,
  carregarsi bit default 0,
  carregarinvoiced bit default 0,
  tiposincronizacao int default 1,
  prazomanuseio int default 0
)
GO
create table mp_pedido (
  codigo int identity(1,1) primary key,
  cod_canal int,
  cod_contafull int,
  cod_loja int,
  cod_lojaacao int,
  cod_lojadestino int,
  cod_notaentrada int,
  cod_notavenda int,
  cod_status int,
  cod_venda int,
  codigorastreio varchar(100),
  conferidoloja bit,
  dtcompra datetime,
  dtfiscal date,
  dtintegracao datetime,
  ebairro varchar(50),
  ecep varchar(9),
  ecidade varchar(50),
  ecomplemento varchar(100),
  eddd varchar(2),
  eendereco varchar(100),
  eestado varchar(2),
  efone varchar(15),
  enome varchar(100),
  enumero varchar(20),
  fbairro varchar(60),
  fcep varchar(9),
  fcidade varchar(50),
  fcomplemento varchar(100),
  fcpf varchar(14),
  fddd varchar(2),
  fendereco varchar(100),
  festado varchar(2),
  ffone varchar(15),
  fnome varchar(100),
  fnumero varchar(20),
  idplugg varchar(30),
  linketiqueta varchar(100),
  nao_automatizar bit default 0,
  original_id varchar(100),
  picking_ok bit default 0,
  vlapurarcomissao decimal(18,4),
  vlapurarfrete decimal(18,4),
  vlapurartaxaitem decimal(18,4),
  vldesconto decimal(18,4),
  vlfrete decimal(18,4),
  vlsubtotal decimal(18,4),
  vltotal decimal(18,4),
  cod_pedgerador int,
  conta_canal varchar(100) default '',
  transferenciamultipla bit default 0,
  fibge int default 0,
  pedidoentrelojas bit default 0,
  vloutras decimal(18,4),
  tipofatura varchar(1),
  operacao varchar(1) default 'V',
  nfeliberada varchar(1),
  descrtipoentrega varchar(100),
  cnpj varchar(18),
  ie varchar(20)
)
GO
create table mp_pedidoitem (
  codigo int identity(1,1) primary key,
  cod_modelo int,
  cod_pedido int,
  cod_produto int,
  cornet varchar(100),
  descricao varchar(120),
  estoquemomento int default 0,
  preco decimal(18,4),
  qtd int,
  qtddevolver int default 0,
  sku varchar(15),
  tamanhonet varchar(100),
  vltotaldevolvido decimal(18,4),
  cod_status int,
  nao_automatizar bit
)
GO
create table mp_pickparametros (
  codigo int primary key,
  l_ativo bit,
  l_impressao int,
  l_mudastatus bit,
  l_recusa bit,
  r_ativo bit,
  r_impressao int,
  r_mudastatus bit,
  r_recusa bit
)
GO
create table mp_regracomissao (
  codigo int identity(1,1) primary key,
  codbasecalculo int,
  comissao decimal(18,4),
  nomeregra varchar(30)
)
GO
create table mp_regrafrete (
  codigo int identity(1,1) primary key,
  cod_regra int,
  faixafinal decimal(18,4),
  faixainicio decimal(18,4),
  taxaitem decimal(18,4),
  valorfrete decimal(18,4)
)
GO
create table mp_statuspedido (
  codigo int primary key,
  acao varchar(100),
  descricao varchar(50),
  statusplugg varchar(50)
)
GO
create table mp_statuspedidohistorico (
  codigo int identity(1,1) primary key,
  cod_pedido int,
  cod_statusde int,
  cod_statuspara int,
  cod_usuario int,
  dtmovimento datetime,
  obs varchar(50)
)
GO
create table mp_tipoentregadeclaracao (
  codigo int identity(1,1) primary key,
  cod_canal int,
  descricao varchar(20)
)
GO
create table napp_parametros (
  codigo int identity(1,1) primary key,
  cod_loja int,
  cod_tipo int,
  enviartotal bit default 0,
  wchost varchar(50),
  wcsenha varchar(50),
  wcusuario varchar(50)
)
GO
create table nfce_parametros (
  codigo int primary key,
  baseini varchar(100)
)
GO
create table nfe_autorizados (
  codigo int identity(1,1) primary key,
  cnpj varchar(18),
  cod_pessoa int,
  cpf varchar(14)
)
GO
create table nfe_cabec (
  codigo int identity(1,1) primary key,
  cce_data date,
  cce_pdf varchar(100),
  cce_seq int,
  cce_xml varchar(100),
  chaveacesso varchar(100),
  cod_cfop int,
  cod_emissor int,
  cod_frete int,
  cod_pedidomp int,
  cod_status int,
  cod_transportadora int,
  codigosefaz varchar(100),
  d_bairro varchar(60),
  d_cep varchar(9),
  d_cidade varchar(40),
  d_cidadeibge int,
  d_cnpj varchar(18),
  d_codpessoa int,
  d_complemento varchar(100),
  d_cpf varchar(14),
  d_email varchar(60),
  d_estado varchar(2),
  d_fone varchar(15) default '',
  d_ie varchar(20),
  d_logradouro varchar(60),
  d_numero varchar(10),
  d_razaonfe varchar(60),
  d_rg varchar(15),
  d_tipologradouro varchar(10),
  dtemissao datetime,
  especie varchar(100),
  infcpl varchar(5000),
  linkpdf varchar(100),
  linkxml varchar(100),
  mensagemsefaz varchar(100),
  natop varchar(60),
  nota int,
  novopadrao bit default 1,
  pesob float,
  pesol float,
  qtdvolumes int,
  serie int,
  tot_bc decimal(18,4),
  tot_cofins decimal(18,4),
  tot_desconto decimal(18,4),
  tot_frete decimal(18,4),
  tot_ibpt decimal(18,4),
  tot_icms decimal(18,4),
  tot_ipi decimal(18,4),
  tot_nota decimal(18,4),
  tot_pis decimal(18,4),
  tot_produtos decimal(18,4),
  transp_indefinido bit,
  voutras decimal(18,4),
  geradaemloja bit
)
GO
create table nfe_cabeclinks (
  codigo int identity(1,1) primary key,
  data smalldatetime,
  cod_cabec int,
  cod_tipo int,
  link varchar(400) default '',
  cceseq int default 0
)
GO
create table nfe_cabecxml (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_link int,
  cod_tipo int,
  xmlsat varchar(max) default ''
)
GO
create table nfe_cabecxmltipo (
  codigo int primary key,
  descricao varchar(20)
)
GO
create table nfe_cfop (
  codigo int primary key,
  aliquotacbs decimal(5,2) default 0.9,
  aliquotaibs decimal(5,2) default 0.1,
  cupomvinculado bit,
  descricao varchar(40),
  devolucao bit,
  entrada bit,
  exibir_cstreforma bit default 1,
  exibir_ibscbs bit default 1,
  finnfe varchar(100),
  ibptnormal bit,
  ibptsimples bit,
  ibptsub bit,
  ibscbs_classtrib varchar(6) default '000001',
  ibscbs_cst varchar(3) default '000',
  icmszero bit,
  n_cbenef varchar(15) default '',
  n_cofins_aliquota decimal(18,4),
  n_cofins_cst varchar(5),
  n_cofins_cstreducao varchar(100),
  n_excluirbasepiscofins bit default 0,
  n_icms_aliquota decimal(18,4),
  n_icms_cst varchar(5),
  n_icms_cstreducao varchar(100),
  n_ipi_aliquota decimal(18,4),
  n_ipi_cst varchar(5),
  n_ipi_cstreducao varchar(100),
  n_pis_aliquota decimal(18,4),
  n_pis_cst varchar(5),
  n_pis_cstreducao varchar(100),
  natureza varchar(60),
  obs1normal varchar(100),
  obs1simples varchar(100),
  obs1sub varchar(100),
  obs2normal varchar(100),
  obs2simples varchar(100),
  obs2sub varchar(100),
  obs3normal varchar(100),
  obs3simples varchar(100),
  obs3sub varchar(100),
  obs4normal varchar(100),
  obs4simples varchar(100),
  obs4sub varchar(100),
  optbasenormalcofins int,
  optbasenormalicms int,
  optbasenormalipi int,
  optbasenormalpis int,
  optbasesimplescofins int,
  optbasesimplesicms int,
  optbasesimplesipi int,
  optbasesimplespis int,
  optbasesubcofins int,
  optbasesubicms int,
  optbasesubipi int,
  optbasesubpis int,
  opticmstabelanormal int,
  opticmstabelasimples int,
  opticmstabelasub int,
  reduzpiscofins bit,
  s_cbenef varchar(15) default '',
  s_cofins_aliquota decimal(18,4),
  s_cofins_cst varchar(5),
  s_cofins_cstreducao varchar(100),
  s_excluirbasepiscofins bit default 0,
  s_icms_aliquota decimal(18,4),
  s_icms_cst varchar(5),
  s_icms_cstreducao varchar(100),
  s_ipi_aliquota decimal(18,4),
  s_ipi_cst varchar(5),
  s_ipi_cstreducao varchar(100),
  s_pis_aliquota decimal(18,4),
  s_pis_cst varchar(5),
  s_pis_cstreducao varchar(100),
  sub_cbenef varchar(15) default '',
  sub_cofins_aliquota decimal(18,4),
  sub_cofins_cst varchar(100),
  sub_cofins_cstreducao varchar(100),
  sub_excluirbasepiscofins bit default 0,
  sub_icms_aliquota decimal(18,4),
  sub_icms_cst varchar(100),
  sub_icms_cstreducao varchar(100),
  sub_ipi_aliquota decimal(18,4),
  sub_ipi_cst varchar(100),
  sub_ipi_cstreducao varchar(100),
  sub_pis_aliquota decimal(18,4),
  sub_pis_cst varchar(100),
  sub_pis_cstreducao varchar(100)
)
GO
create table nfe_cfopaproveitacredito (
  codigo int identity(1,1) primary key,
  aliquota decimal(18,4),
  cod_cfop int,
  cod_loja int
)
GO
create table nfe_destino (
  codigo int identity(1,1) primary key,
  bairro varchar(40),
  cep varchar(9),
  cidade varchar(40),
  cidadeibge int,
  cnpj varchar(18),
  codpessoa int,
  complemento varchar(20),
  cpf varchar(14),
  email varchar(60),
  estado varchar(2),
  ie varchar(20),
  logradouro varchar(60),
  numero varchar(10),
  razaonfe varchar(60),
  rg varchar(15),
  tipologradouro varchar(10)
)
GO
create table nfe_emissordetalhado (
  codigo int identity(1,1) primary key,
  cod_loja int,
  cod_lojaesquema int,
  estacao varchar(5)
)
GO
create table nfe_estados (
  codigo int primary key,
  sigla varchar(2),
  icms decimal(18,4),
  icmslocal decimal(18,4),
  icmsinter decimal(18,4),
  ainterna decimal(18,4),
  ainterestadual decimal(18,4),
  adif decimal(18,4),
  fcp decimal(18,4),
  valorfcp decimal(18,4),
  valorinterfcp decimal(18,4),
  valordif decimal(18,4),
  icmsdevolucao decimal(18,4)
)
GO
create table nfe_frete (
  codigo int primary key,
  descricao varchar(40)
)
GO
create table nfe_itens (
  codigo int identity(1,1) primary key,
  baseicmstotal decimal(18,4),
  baseicmsunitario decimal(18,4),
  cod_cabec int,
  codeannota varchar(100),
  codigoproduto varchar(20),
  desconto decimal(18,4),
  descricaoproduto varchar(100),
  ncm varchar(8),
  origemproduto int,
  p_cofins_aliquota decimal(18,4),
  p_cofins_cst varchar(100),
  p_cofins_valor decimal(18,4),
  p_icms_aliquota decimal(18,4),
  p_icms_cst varchar(100),
  p_icms_valor decimal(18,4),
  p_ipi_aliquota decimal(18,4),
  p_ipi_cst varchar(100),
  p_ipi_valor decimal(18,4),
  p_pis_aliquota decimal(18,4),
  p_pis_cst varchar(100),
  p_pis_valor decimal(18,4),
  precobruto decimal(18,4),
  precoliquido decimal(18,4),
  qtd int,
  reducaobase decimal(18,4),
  tot_desconto_item decimal(18,4),
  totalproduto decimal(18,4),
  totalprodutobruto decimal(18,4),
  unidadeproduto varchar(5),
  vl_ibpt decimal(18,4),
  voutras decimal(18,4)
)
GO
create table nfe_ref (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  ncoo varchar(100),
  necf varchar(100),
  refecf varchar(100),
  referencia varchar(44)
)
GO
create table nfe_regime (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table nfe_status (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table nfe_transportadora (
  codigo int identity(1,1) primary key,
  bairro varchar(40),
  cep varchar(9),
  cidade varchar(40),
  cidadeibge int,
  cnpj varchar(18),
  codpessoa int,
  complemento varchar(20),
  cpf varchar(14),
  email varchar(100),
  estado varchar(2),
  ie varchar(20),
  logradouro varchar(60),
  numero varchar(10),
  razaonfe varchar(60),
  rg varchar(15),
  tipologradouro varchar(10)
)
GO
create table parametros (
  codigo int primary key,
  alertatransferenciadias int,
  alteracaoprecofechacaixa int,
  alteraprecoauto varchar(100),
  alteraprecotroca int,
  baixa_retroativa bit,
  buscaclientenome varchar(100),
  clientetroca int,
  controle_pontos bit,
  customediaponderada bit,
  descontovaleautomatico decimal(18,4),
  descontovaleautomaticopromo int,
  descricaoitemnfe int,
  descricaopadraoextrato int,
  diascupomtroca int,
  diavale int,
  estoque_geral bit,
  exibirfotopdv bit,
  extensaovale int,
  fase_reforma_tributaria varchar(100),
  impcomprovantefunc int,
  impressaogerencial bit,
  lancapagarconciliacao varchar(100),
  link_atualizacao varchar(100),
  manifestarauto bit,
  margem_modelocor int,
  margem_recebimento int,
  marketplace bit,
  maxparcelasvale int,
  obspedidovenda varchar(100),
  obssacolacliente varchar(100),
  ordemimpressaocupom int,
  oportunidade_markup decimal(18,4) default 0,
  pedcompra_usarultimocusto bit,
  qtddiasmovimentocaixa int,
  qtddiasrelatorio int,
  recebimentocompleto varchar(100),
  restricao_consulta_loja bit,
  sistema_anterior int,
  statusinicialpedcompra int,
  stringcodigostef varchar(100),
  tamanhomotivo int,
  tamanhomotivovendaex int,
  tcompramaximo int,
  tcompraminimo int,
  tipo_transferencia_auto int,
  tipoexportargrid int,
  tiporecebimentocompra int,
  transfcaixamesmodia varchar(100),
  usarcodigoean int,
  versaoloja varchar(100),
  versaoservidor varchar(100),
  nomerede varchar(100),
  nomeetiqueta varchar(100),
  tipofotoproduto int,
  produtofracionado bit,
  pesodiaweb int
)
GO
create table pedcompra (
  codigo int identity(1,1) primary key,
  cod_comprador int,
  cod_formapagto int,
  cod_fornecedor int,
  cod_status int,
  cod_statusrecebe int,
  codigopedido varchar(10),
  desc1 decimal(18,4),
  desc2 decimal(18,4),
  desc3 decimal(18,4),
  desc4 decimal(18,4),
  desc5 decimal(18,4),
  dtemissao datetime,
  dtentrega datetime,
  dtmaximo datetime,
  dtminimo datetime,
  obs varchar(max),
  qtde int,
  recebido int,
  saldo int,
  tolerancia_maximo int,
  tolerancia_minimo int,
  usuario int,
  vltotal decimal(18,4),
  ordem_codigo int,
  oportunidade bit,
  oportunidade_ok bit default 0
)
GO
create table pedcompra_aviso (
  codigo int identity(1,1) primary key,
  cod_pedcompra int,
  obs varchar(max)
)
GO
create table pedcompra_avisoloja (
  cod_loja int,
  fantasia varchar(100),
  obs varchar(100),
  cod_pedcompra int
)
GO
create table pedcompra_item (
  codigo int identity(1,1) primary key,
  cod_categoria int,
  cod_cor int,
  cod_genero int,
  cod_loja int,
  cod_modelo int,
  cod_modelocor int,
  cod_pedcompra int,
  cod_produto int,
  cod_tamanho int,
  conciliadoxml bit default 0,
  precocompraparcelado decimal(18,4),
  precocusto decimal(18,4),
  precocustobruto decimal(18,4),
  precovenda decimal(18,4),
  qtde int,
  recebido int,
  saldo int
)
GO
create table pedcompra_recebecabec (
  codigo int identity(1,1) primary key,
  chaveacessonfe varchar(100),
  chaveacessonferemessa varchar(100),
  chavecnpjfornecedor varchar(100),
  cod_loja int,
  cod_pedcompra int,
  data datetime,
  emissaonf datetime,
  emissaonfremessa date,
  numeronf int,
  numeronfremessa varchar(100),
  qtdrecebida int,
  serienf varchar(100),
  serienfremessa varchar(100),
  usuario int,
  valornf decimal(18,4),
  vicmsnota decimal(18,4),
  vicmspedido decimal(18,4),
  xmlrecebimento varchar(max),
  cod_lojaestoque int
)
GO
create table pedcompra_recebeitens (
  codigo int identity(1,1) primary key,
  cod_produto int,
  cod_recebecabec int,
  precocusto decimal(18,4),
  precovenda decimal(18,4),
  recebido int
)
GO
create table pedcompra_status (
  codigo int primary key,
  descricao varchar(12)
)
GO
create table pedcompra_statusrecebe (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table pedido_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table pr_cabec (
  codigo int identity(1,1) primary key,
  cod_status int,
  cod_tipo int,
  cod_usuario int,
  descricao varchar(100),
  dtcriacao smalldatetime,
  dtfinal smalldatetime,
  dtinicio smalldatetime
)
GO
create table pr_cabec_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_pr_cabec int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table pr_cabecbrinde (
  codigo int identity(1,1) primary key,
  cod_status int,
  cod_usuario int,
  descricao varchar(100),
  dtcriacao smalldatetime,
  dtfinal date,
  dtinicio date
)
GO
create table pr_cabecbrinde_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_pr_cabecbrinde int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table pr_combocabec (
  codigo int identity(1,1) primary key,
  cod_status int,
  cod_tipo int,
  cod_usuario int,
  descricao varchar(100),
  dtcriacao smalldatetime,
  qtd int,
  valortotal decimal(18,4)
)
GO
create table pr_combocabec_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_pr_cabec int,
  loja varchar(100),
  operacao varchar(100)
)
GO
create table pr_combolista (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  descricao varchar(100),
  valorlista decimal(18,4)
)
GO
create table pr_combolista_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cabec int,
  cod_pr_lista int,
  loja varchar(100),
  operacao varchar(100)
)
GO
create table pr_combomodelos (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_lista int,
  cod_modelo int
)
GO
create table pr_combomodelos_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cabec int,
  cod_pr_modelos int,
  loja varchar(100),
  operacao varchar(100)
)
GO
create table pr_combostatus (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table pr_combotipo (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table pr_itens (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_categoria int,
  cod_marca int,
  desconto decimal(18,4),
  ordem int
)
GO
create table pr_itens_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cabec int,
  cod_pr_itens int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table pr_lojas (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_loja int
)
GO
create table pr_lojasbrinde (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_loja int
)
GO
create table pr_modelos (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_modelo int,
  desconto_v decimal(18,4),
  precoliquido decimal(18,4),
  precopadrao decimal(18,4)
)
GO
create table pr_modelos_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cabec int,
  cod_pr_modelos int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table pr_modelosbrinde (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_modelo int,
  desconto_v decimal(18,4),
  precoliquido decimal(18,4),
  precopadrao decimal(18,4)
)
GO
create table pr_modelosbrinde_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cabec int,
  cod_pr_modelosbrinde int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table pr_qtdcategoria (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_categoria int,
  qtde int
)
GO
create table pr_qtdcolecao (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_colecao int,
  qtde int
)
GO
create table pr_qtdgenero (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_genero int,
  qtde int
)
GO
create table pr_qtdgrupo (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_grupo int,
  qtde int
)
GO
create table pr_qtdmarca (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_marca int,
  qtde int
)
GO
create table pr_qtdsubcategoria (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  cod_subcategoria int,
  qtde int
)
GO
create table pr_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table pr_tipo (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table preco_loja (
  cod_loja int,
  cod_modelocor int,
  precoloja decimal(18,4)
)
GO
create table produto (
  codigo int identity(1,1) primary key,
  atribuido bit,
  cod_modelocor int,
  cod_tamanho int,
  codbarras varchar(100),
  codean varchar(20) default '',
  codproprio varchar(20) default '',
  estoquemp int default 0,
  sku varchar(100) default ''
)
GO
create table produto_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_produto int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table repositorio_nfe (
  codigo int identity(1,1) primary key,
  chaveacessonfe varchar(44),
  cnpj varchar(18),
  cnpjdestino varchar(18),
  cod_status int default 1,
  cod_tipomanifesto int,
  codpessoa int,
  cpf varchar(14),
  datainclusao datetime,
  emissaonf datetime,
  marcar bit,
  numeronf int,
  razao varchar(60),
  serienf varchar(3),
  valorcofins decimal(18,4),
  valoricms decimal(18,4),
  valornf decimal(18,4),
  valorpis decimal(18,4),
  vdesc decimal(18,4),
  xmlrecebimento varchar(max),
  xped varchar(100),
  cod_lojaconcilia int,
  cod_chavefornecedorendereco int
)
GO
create table repositorio_nfe_arquivomorto (
  codigo int primary key,
  chaveacessonfe varchar(44),
  cnpj varchar(18),
  cnpjdestino varchar(18),
  cod_status int,
  cod_tipomanifesto int,
  codpessoa int,
  cpf varchar(14),
  datainclusao datetime,
  emissaonf datetime,
  marcar bit,
  numeronf int,
  razao varchar(60),
  serienf varchar(3),
  valorcofins decimal(18,4),
  valoricms decimal(18,4),
  valornf decimal(18,4),
  valorpis decimal(18,4),
  vdesc decimal(18,4),
  xmlrecebimento varchar(max),
  xped varchar(100)
)
GO
create table repositorio_nfe_dup (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  dvenc datetime,
  ndup varchar(15),
  vdup decimal(18,4)
)
GO
create table repositorio_nfe_emitente (
  codigo int identity(1,1) primary key,
  bairro varchar(100),
  cep varchar(100),
  cidade varchar(100),
  cidadeibge int,
  cod_cabec int,
  complemento varchar(100),
  estado varchar(100),
  ie varchar(100),
  logradouro varchar(100),
  numero varchar(100),
  tipologradouro varchar(100)
)
GO
create table repositorio_nfe_info (
  codigo int identity(1,1) primary key,
  cod_cabec int,
  infcpl varchar(100)
)
GO
create table repositorio_nfe_prod (
  codigo int identity(1,1) primary key,
  cean varchar(13),
  cod_cabec int,
  controle varchar(100),
  cprod varchar(100),
  id varchar(100),
  ncm varchar(8),
  qcom int,
  valoricmsitem decimal(18,4),
  vuncom decimal(18,4),
  xped varchar(100),
  xprod varchar(100)
)
GO
create table repositorio_nfe_status (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table repositorio_nfe_tipomanifesto (
  codigo int primary key,
  descricao varchar(15)
)
GO
create table repositoriosat (
  codigo int identity(1,1) primary key,
  cnpjemissor varchar(100),
  cod_loja int,
  cod_venda int,
  dtemissao datetime,
  nfcenumero varchar(100),
  nfceserie varchar(100),
  obsvenda varchar(100),
  sat_chaveacesso varchar(44),
  sat_chaveacessocancela varchar(44),
  sat_extrato varchar(10),
  sat_nserie varchar(12),
  status varchar(100),
  tipo varchar(1),
  valorcupom decimal(18,4),
  valorcupomsat decimal(18,4),
  valortotal decimal(18,4)
)
GO
create table repositoriosatxml (
  cod_cabec int,
  xmlsat varchar(100)
)
GO
create table representante_marca (
  codigo int identity(1,1) primary key,
  cod_marca int,
  cod_representante int
)
GO
create table retiradafull (
  codigo int identity(1,1) primary key,
  dtemissao date,
  dtsaida date,
  cod_usuario int,
  cod_contafull int,
  cod_lojaentrada int,
  cod_status int,
  qtde_total int
)
GO
create table retiradafull_item (
  codigo int identity(1,1) primary key,
  cod_retirada int,
  cod_produto int,
  qtde int
)
GO
create table rpe_parametros (
  dns varchar(100),
  rpe_b varchar(100),
  rpe_p varchar(100),
  rpe_u varchar(100)
)
GO
create table rpe_parcelamento (
  cod_loja int,
  cod_rpe int,
  parceladoadm bit,
  qtdparcelas int
)
GO
create table sacola_cabec (
  codigo int primary key,
  cod_loja int,
  cod_status int,
  codcliente int,
  dtprevisao date,
  dtretorno date,
  dtsaida date
)
GO
create table sacola_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table script_atualiza (
  chave_atualiza int identity(1,1) primary key,
  deletar varchar(100),
  loja int,
  script varchar(100)
)
GO
create table sp_cabec (
  codigo int primary key,
  cod_status int,
  cod_loja int,
  cod_lojafeito int,
  cod_usuario int,
  datarecebe date,
  qtdtotal int,
  dtdocumento date,
  vldocumento decimal(18,4),
  nrdocumento varchar(50),
  obsmarca varchar(100)
)
GO
create table sp_itens (
  codigo int primary key,
  cod_cabec int,
  cod_produto int,
  qtd int
)
GO
create table sp_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table status_geral (
  codigo int primary key,
  descricao varchar(10),
  sim_nao varchar(3)
)
GO
create table subcategoria (
  codigo int identity(1,1) primary key,
  descricao varchar(50)
)
GO
create table tamanho (
  codigo int identity(1,1) primary key,
  descricao varchar(5),
  ordem int
)
GO
create table transferencia (
  codigo int identity(1,1) primary key,
  cod_lojaentrada int,
  cod_lojasaida int,
  cod_motorista int,
  cod_origem int,
  cod_pedidomp int,
  cod_status int,
  dtemissao date,
  dtentrada date,
  dtsaida date,
  qtde_total int,
  usuario_emissao int,
  usuario_entrada int,
  usuario_saida int
)
GO
create table transferencia_auto (
  codigo int identity(1,1) primary key,
  cod_lojaentrada int,
  cod_lojasaida int,
  cod_modelo int,
  cod_modelocor int,
  cod_tamanho int,
  cod_usuario int,
  dtemissao date,
  idpasso int,
  qtde_original int
)
GO
create table transferencia_item (
  codigo int identity(1,1) primary key,
  cod_pedidomp int,
  cod_produto int,
  cod_transferencia int,
  qtde int,
  qtde_original int
)
GO
create table transferencia_motorista (
  codigo int identity(1,1) primary key,
  ativo bit,
  descricao varchar(100)
)
GO
create table transferencia_origem (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table transferencia_status (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table transferenciafull (
  codigo int identity(1,1) primary key,
  cod_contafull int,
  cod_lojaentrada int,
  cod_status int,
  cod_usuario int,
  dtemissao datetime,
  dtsaida datetime,
  qtde_total int
)
GO
create table transferenciafull_item (
  codigo int identity(1,1) primary key,
  cod_lojasaida int,
  cod_produto int,
  cod_transferencia int,
  qtde int
)
GO
create table transferenciafull_status (
  codigo int primary key,
  descricao varchar(12)
)
GO
create table unidade (
  codigo int primary key,
  descricao varchar(100),
  fracionado bit
)
GO
create table usuario (
  codigo int identity(1,1) primary key,
  ativo bit,
  ativoloja bit,
  ativoweb bit,
  ativowebloja bit,
  cod_loja int,
  cod_lojaweb int,
  cod_tipo int,
  descricao varchar(15),
  senha varchar(50),
  webrestrita bit
)
GO
create table usuario_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_usuario int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table usuario_representante (
  codigo int identity(1,1) primary key,
  ativo bit,
  descricao varchar(15),
  senha varchar(50),
  verprecovenda bit default 0
)
GO
create table usuario_tipo (
  codigo int primary key,
  descricao varchar(25),
  marcar bit
)
GO
create table valepresente (
  dtvalidade date,
  liberacomp int,
  liberaimp int,
  codigo int identity(1,1) primary key,
  numero varchar(20),
  cod_loja int,
  cod_usuario int,
  dtemissao date,
  valorinicial decimal(18,4),
  valorsaldo decimal(18,4)
)
GO
create table valepresentehistorico (
  codcancela varchar(100),
  codigo int identity(1,1) primary key,
  cod_vale int,
  cod_operacao int,
  data datetime,
  cod_loja int,
  cod_usuario int,
  valor decimal(18,4)
)
GO
create table valepresenteoperacao (
  codigo int primary key,
  descricao varchar(50),
  tipo varchar(1)
)
GO
create table valepresenteparametros (
  codigo int primary key,
  periodo int,
  tipoperiodo int
)
GO
create table valetroca (
  cpfcliente varchar(100),
  dtvalidade date,
  liberacomp int,
  liberaimp int,
  nomecliente varchar(100),
  valor decimal(18,4),
  codigo int identity(1,1) primary key,
  numero varchar(20),
  cod_loja int,
  pedido int,
  dtemissao date,
  cod_status int,
  dtutiliza date,
  cod_lojauso int,
  valorusado decimal(18,4),
  cod_usuario int
)
GO
create table valetrocaparametros (
  codigo int primary key,
  periodo int,
  tipoperiodo int
)
GO
create table valetrocastatus (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table venda_cabec (
  codigo int identity(1,1) primary key,
  bccomissao decimal(18,4),
  cod_caixa int,
  cod_funcionario int,
  cod_loja int,
  cod_respositorisattroca int,
  cod_tipo int,
  cod_usuario int,
  cod_usuariodesconto int,
  cod_vendedor int,
  codcliente int,
  comissao decimal(18,4),
  cpfcnpj varchar(100),
  dtvenda date,
  estacao varchar(100),
  hrvenda time,
  pagocashback varchar(100),
  pedido int,
  tiposn bit,
  valemercadoria varchar(100),
  vldesconto decimal(18,4),
  vlliquido decimal(18,4),
  cod_cashback int
)
GO
create table venda_cabecex (
  codigo int primary key,
  cod_loja int,
  dtvenda date,
  tiposn bit,
  hrvenda time,
  bccomissao decimal(18,4),
  cod_tipo int,
  cod_usuario int,
  cod_vendedor int,
  codcliente int,
  cpfcnpj varchar(100),
  estacao varchar(100),
  pedido int,
  valemercadoria varchar(100),
  vldesconto decimal(18,4),
  vlliquido decimal(18,4),
  cod_funcionario int,
  dtcancela date,
  hrcancela time,
  motivocancela varchar(100)
)
GO
create table venda_caixa (
  codigo int identity(1,1) primary key,
  chaveretaguarda varchar(100),
  cod_loja int,
  cod_status int,
  cod_usuario int,
  dtabre date,
  dtfecha date,
  estacao varchar(100),
  hrabre varchar(100),
  hrfecha varchar(100)
)
GO
create table venda_caixastatus (
  codigo int primary key,
  descricao varchar(100)
)
GO
create table venda_financeiro (
  codigo int identity(1,1) primary key,
  cod_arquivo int,
  cod_chaveoperacao int,
  cod_chavevenda int,
  cod_concilia int,
  cod_loja int,
  cod_movimento int,
  cod_origem int,
  cod_pagto int,
  cod_statusconcilia int default 1,
  cod_tipo int,
  data datetime,
  mediarecebimento decimal(18,4),
  nsu varchar(20),
  parcelas int,
  tef bit default 0,
  valor decimal(18,4)
)
GO
create table venda_financeiroex (
  cod_pagto int,
  cod_origem int,
  cod_loja int,
  data datetime,
  valor decimal(18,4),
  parcelas int,
  nsu varchar(20),
  cod_tipo int
)
GO
create table venda_item (
  cod_operacao int,
  cod_produto int,
  cod_venda int,
  desconto_v decimal(18,4),
  precocusto decimal(18,4),
  precoliquido decimal(18,4),
  precopadrao decimal(18,4),
  qtde int
)
GO
create table venda_itemex (
  cod_produto int,
  cod_venda int,
  precoliquido decimal(18,4),
  qtde int,
  cod_operacao int,
  precocusto decimal(18,4),
  desconto_v decimal(18,4)
)
GO
create table venda_movimento (
  codigo int identity(1,1) primary key,
  cod_formapagto int,
  cod_local int,
  cod_subgrupo int,
  cod_tipo int,
  descricao varchar(100),
  idmovimento varchar(100),
  ativo bit default 1
)
GO
create table venda_movimento_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_venda_movimento int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table venda_pagto (
  codigo int identity(1,1) primary key,
  cashback decimal(18,4) default 0,
  cod_adm int,
  cod_bandeiraconcilia int,
  cod_grupo int,
  cod_sistematef int,
  cod_tef varchar(100),
  controleativo bit default 0,
  descontoacumulado bit,
  descontoforma decimal(18,4),
  descricao varchar(31),
  descricao_cupom varchar(100),
  idpagto varchar(100),
  pagacomissao varchar(100),
  periodicidade int default 30,
  solicitansu bit,
  valor_total decimal(18,4),
  valor_totaldesconto decimal(18,4),
  ativo bit default 1,
  tabeladiferenciada int default 0
)
GO
create table venda_pagto_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_venda_pagto int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table venda_pagtocupom (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table venda_pagtogrupo (
  codigo int primary key,
  avista bit,
  descricao varchar(15),
  valor_total decimal(18,4),
  valor_totaldesconto decimal(18,4)
)
GO
create table venda_pagtogrupoaux (
  codigo int primary key,
  descricao varchar(50)
)
GO
create table venda_pagtoparcelas (
  antecipar bit,
  cod_vendapagto int,
  qtdparcelas int,
  taxa decimal(18,4)
)
GO
create table venda_pagtoparcelasloja (
  antecipar bit,
  cod_loja int,
  cod_vendapagto int,
  qtdparcelas int,
  taxa decimal(18,4)
)
GO
create table venda_parcelas (
  codigo int identity(1,1) primary key,
  cod_conta int,
  cod_financeiro int,
  cod_operacao int,
  cod_status int default 1,
  cod_tipooperacao int,
  cod_venda int,
  dtpagamento smalldatetime,
  nparcela int,
  nsu varchar(100),
  qtdparcelas int,
  taxa decimal(18,4),
  valorbruto decimal(18,4),
  valorliquido decimal(18,4),
  vencimento smalldatetime
)
GO
create table venda_parcelasstatus (
  codigo int primary key,
  descricao varchar(10)
)
GO
create table venda_tipo (
  codigo int primary key,
  descricao varchar(100),
  tipovenda int
)
GO
create table vendedor (
  codigo int identity(1,1) primary key,
  ativo bit,
  cod_loja int,
  cod_tipo int,
  comissao decimal(18,4),
  descricao varchar(15),
  cod_grupo int,
  cod_grupovendedor int
)
GO
create table vendedor_grupo (
  codigo int identity(1,1) primary key,
  descricao varchar(20)
)
GO
create table vendedor_tipo (
  codigo int primary key,
  descricao varchar(10)
)
GO
alter table usuario add constraint NVRI_USUARIO_TIPO_RE_NVRF foreign key (cod_tipo) references usuario_tipo(codigo)
GO
alter table vendedor add constraint NVRI_VENDEDOR_LOJA_RE_NVRF foreign key (cod_loja) references loja(codigo)
GO
alter table pedcompra add constraint NVRI_PEDCOMPRA_FORNECEDOR_RE_NVRF foreign key (cod_fornecedor) references fornecedor(codigo)
GO
alter table pedcompra_item add constraint NVRI_PEDCOMPRAITEM_PEDCOMPRA_RE_NVRF foreign key (cod_pedcompra) references pedcompra(codigo)
GO
alter table pedcompra_item add constraint NVRI_PEDCOMPRAITEM_MODELO_RE_NVRF foreign key (cod_modelo) references modelo(codigo)
GO
alter table pedcompra_recebecabec add constraint NVRI_PEDCOMPRARECEBECABEC_PEDCOMPRA_RE_NVRF foreign key (cod_pedcompra) references pedcompra(codigo)
GO
alter table pedcompra_recebeitens add constraint NVRI_PEDCOMPRARECEBEITEM_RECEBECABEC_RE_NVRF foreign key (cod_recebecabec) references pedcompra_recebecabec(codigo)
GO
alter table nfe_cabeclinks add constraint FK_NFECABECLINKS_CABEC foreign key (cod_cabec) references nfe_cabec(codigo)
GO
alter table nfe_cabeclinks add constraint FK_NFECABECLINKS_TIPO foreign key (cod_tipo) references nfe_cabecxmltipo(codigo)
GO
alter table nfe_cabecxml add constraint FK_NFECABECXML_CABEC foreign key (cod_cabec) references nfe_cabec(codigo)
GO
alter table nfe_cabecxml add constraint FK_NFECABECXML_LINK foreign key (cod_link) references nfe_cabeclinks(codigo)
GO
alter table nfe_cabecxml add constraint FK_NFECABECXML_TIPO foreign key (cod_tipo) references nfe_cabecxmltipo(codigo)
GO
alter table retiradafull add constraint NVRI_RETIRADAFULL_UEMISSAO_RE_NVRF foreign key (cod_usuario) references usuario(codigo)
GO
alter table retiradafull add constraint NVRI_RETIRADAFULL_CONTAFULL_RE_NVRF foreign key (cod_contafull) references mp_contafull(codigo)
GO
alter table retiradafull add constraint NVRI_RETIRADAFULL_LOJA_RE_NVRF foreign key (cod_lojaentrada) references loja(codigo)
GO
alter table retiradafull add constraint NVRI_RETIRADAFULL_CODSTATUS_RE_NVRF foreign key (cod_status) references transferenciafull_status(codigo)
GO
alter table retiradafull_item add constraint NVRI_RETIRADAFULLITEM_CABEC_RE_NVRF foreign key (cod_retirada) references retiradafull(codigo)
GO
alter table retiradafull_item add constraint NVRI_RETIRADAFULLITEM_PRODUTO_RE_NVRF foreign key (cod_produto) references produto(codigo)
GO
create table vendedor_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_vendedor int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table loja_pa (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table loja_tm (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table loja_pecas (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table loja_atendimentos (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table loja_ponta (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table loja_premio (
  codigo int identity(1,1) primary key,
  cod_loja int,
  faixa decimal(18,4),
  premio decimal(18,4),
  premioespecial decimal(18,4)
)
GO
create table pedido_cabec (
  codigo int identity(1,1) primary key,
  codigopedloja int,
  cod_loja int,
  data datetime,
  horapedido varchar(8),
  cliente varchar(60),
  cod_vendedor int,
  cod_status int,
  cod_vendatipo int,
  vltotalbruto decimal(18,4),
  vldesconto decimal(18,4),
  vltotal decimal(18,4),
  datacancela datetime,
  usuariocancela int,
  valemercadoria varchar(100),
  motivocancela varchar(100)
)
GO
create table pedido_item (
  codigo int identity(1,1) primary key,
  cod_pedido int,
  cod_produto int,
  qtde int,
  precopadrao decimal(18,4),
  desconto_v decimal(18,4),
  precoliquido decimal(18,4),
  precototal decimal(18,4),
  operacao varchar(10)
)
GO
create table sacola_item (
  codigo int identity(1,1) primary key,
  cod_sacola int,
  cod_produto int,
  qtdsaida int,
  qtdretorno int,
  precovenda decimal(18,4)
)
GO
create table mp_tipoentrega (
  codigo int identity(1,1) primary key,
  descricao_api varchar(100),
  descricao_net varchar(100)
)
GO
create table colecao_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_colecao int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table cor_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_cor int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table genero_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_genero int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table grupo_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_grupo int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table subcategoria_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_subcategoria int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table tamanho_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_tamanho int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
create table unidade_atualiza (
  chave_atualiza int identity(1,1) primary key,
  cod_unidade int,
  loja int,
  operacao varchar(100),
  deletar int
)
GO
