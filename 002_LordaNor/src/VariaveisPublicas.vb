' Keeps the state that the application's forms and routines share: one SQL connection object,
' connection, version and message strings, flags, shared DataTables and one field for each
' parameter structure declared below. Module members are shared, so there is a single copy of each
' field. One piece of code can set a structure's fields and another can read them back later, and
' the values stay until something overwrites them. The structures are value types, so changing a
' local copy leaves the module field unchanged. Fields without an initializer start at their type
' defaults: 0, False, Nothing, or Date.MinValue for dates.
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v3
Imports Newtonsoft.Json
Imports RestSharp

''' <summary>
''' A Module's members are implicitly Shared and can be used without qualification anywhere in the
''' assembly. The initializers below, such as New SqlConnection and New DataTable, run once, when
''' the module is first used.
''' </summary>
Module VariaveisPublicas
    ''' <summary>
    ''' One connection object is shared by every caller that uses cn. It is created without a
    ''' connection string, so ConnectionString must be assigned before Open. Because the object is
    ''' shared, opening, closing or disposing it affects every caller at once.
    ''' </summary>
    Public cn As New SqlClient.SqlConnection
    Public stCertidicadoDigital As StructureCertidicadoDigital
    Public stVelmerex As StructureVelmerex
    Public wc_versao As String  ' Antes: frmPrincipal.Btversao.Caption
    Public wc_release As String
    ''' <summary>
    ''' A Date, so it holds Date.MinValue until something assigns it.
    ''' </summary>
    Public wd_data_do_servidor As Date
    Public wc_tipoacesso As String
    Public wc_cnWebVelmerex As String
    Public wc_cnDireta As String
    Public wc_cnWeb As String
    Public wc_cnWebDNE As String
    Public wn_registrocliente As Integer
    Public wn_wregcliente As Integer
    ''' <summary>
    ''' The message title, body, confirmation flag and color text are passed through these shared
    ''' fields rather than as parameters. A value written here stays visible to later readers until
    ''' it is overwritten.
    ''' </summary>
    Public wc_mensagem_titulo As String
    Public wc_mensagem_corpo As String
    Public wl_mensagem_confirma As Boolean
    Public wc_mensagem_cor As String

    Public wl_confirma As Boolean
    Public wl_exclusaocabecrecebeitens As Boolean
    Public wc_operacao As String

    Public wn_reg_move As Integer

    Public wc_auxtitulogrid As String
    Public wc_nomeform As String
    Public wc_opcaochamada As String
    Public wl_try As Boolean
    Public wn_widthform As Integer
    Public wn_heightform As Integer
    Public wn_sistema_anterior As Integer
    ''' <summary>
    ''' This is the only string field in the module with an initial value. Every other wc_ string
    ''' starts as Nothing.
    ''' </summary>
    Public wc_ipDataCenter As String = "sistema.retaguarda.example"
    Public wc_operacaovaletroca As String
    Public wn_sistemaecommerce As Integer

    Public wn_auxvarint As Integer
    Public stConexaoVelmerex As StructureConexaoVelmerex

    ''' <summary>
    ''' Created once with the table name impressaorecibos. Because the instance is shared, rows
    ''' added by one caller remain for the next caller until the table is cleared.
    ''' </summary>
    Public tbImpressaoRecibos As New DataTable("impressaorecibos")
    ''' <summary>
    ''' These are typed DataTables from the generated dsProduto and dsCrediario classes, created on
    ''' their own rather than through a DataSet instance. Their columns come from the generated
    ''' schema, so rows can be added without defining columns first.
    ''' </summary>
    Public tbTamanhoAux As New dsProduto.tamanhoauxDataTable
    Public tbContratoAux As New dsCrediario.cred_contratoDataTable
    Public tbParcelaAux As New dsCrediario.cred_parcelaDataTable
    ''' <summary>
    ''' An untyped DataTable with no name and no columns. Columns must be added before any row is
    ''' added.
    ''' </summary>
    Public tbChaveMemoria As New DataTable

    Public tbLinksPdf As New DataTable

    ''' <summary>
    ''' These DataRow fields are references and start as Nothing. Writing through one of them
    ''' changes the row inside the table it belongs to, not a copy.
    ''' </summary>
    Public stEnderecoLinha As DataRow
    Public stFoneLinha As DataRow
    Public stInternetLinha As DataRow
    Public stRendaLinha As DataRow

    ''' <summary>
    ''' Each structure field can be changed in place. For example, stCliente.codigo = 5 updates the
    ''' shared value. Dim c = stCliente followed by c.codigo = 5 only changes the local copy c, and
    ''' stCliente.codigo keeps its previous value.
    ''' </summary>
    Public stFormulario As Structureformulario
    Public stModelo As StructureModelo
    Public stModeloCor As StructureModeloCor
    Public stProduto As StructureProduto
    Public stTamanho As StructureTamanho
    Public stUsuario As StructureUsuario
    Public stPedido As StructurePedido
    Public stFornecedor As StructureFornecedor

    Public stEndereco As Structurecamposendereco
    Public stFone As Structurecamposfone
    Public stInternet As Structurecamposinternet
    Public stRenda As StructurecamposRenda
    Public stOrigemDestino As StructureOrigemDestino
    Public stTransferencia As StructureTransferencia
    Public stInventario As StructureInventario
    Public stDesconto As StructureDesconto
    Public stLoja As StructureLoja
    Public stMotorista As StructureMotorista
    Public stDefeito As StructureDefeito
    Public stRecebimento As StructureRecebimento
    Public stRecebimentoLoja As StructureRecebimentoLoja
    Public stLayout As StructureLayout
    Public stDigital As StructureDigital
    Public stPegaPreco As StructurePegaPreco
    Public stPagarNota As StructurePagarNota
    Public stPegaData As StructurePegaData
    Public stPegaDataVenda As StructurePegaDataVenda
    Public stTransferenciaAuto As StructureTransferenciaAuto
    Public stNFE As StructureNFE
    Public stNFEDestino As StructureNFEDestino
    Public stConfirma As StructureConfirmaOpcoes
    Public stMenuComissoes As StructureMenuComissoes
    Public stFuncionario As StructureFuncionario
    Public stMarca As StructureMarca
    Public stLocal As structureLocal
    Public stCliente As structureCliente
    Public stConcilia As structureConcilia
    Public stCrediario As structureCrediario
    Public stCredChamado As structureCredChamado
    Public stPromocao As structurePromocao
    Public stEscolherForma As StructureEscolherForma
    Public stNFEProduto As StructureNFEProduto

    Public stCrediarioBaixa As StructureCredbaixa
    Public stCashBack As StructureCashBack
    Public stSMS As StructureSMS
    Public stValeTroca As StructureValeTroca

    Public stFolha As StructureFolha

    Public stRepositorioXML As StructureRepositorioXML
    Public stMarketPlace As StructureMarketPlace
    Public stCanalMP As StructureCanalMP

    Public stLogin As StructureLogin
    Public stPicking As StructurePicking

    ''' <summary>
    ''' A Boolean, so it is False until assigned.
    ''' </summary>
    Public wl_corextendida As Boolean

    ''' <summary>
    ''' Google API objects that stay Nothing until assigned. Because they are shared fields, one
    ''' credential and one DriveService instance serve every caller once they are set.
    ''' </summary>
    Public Credenciais As UserCredential
    Public Servico As DriveService

    Public wc_caminhonomewebservice As String
    ''' <summary>
    ''' Both members start at their defaults: opcao is 0 and confirma is False.
    ''' </summary>
    Structure StructureVelmerex
        Dim opcao As Integer
        Dim confirma As Boolean
    End Structure
    ''' <summary>
    ''' The two CNPJ strings are separate members, so a certificate's value and a registered value
    ''' can be held at the same time. validade starts at Date.MinValue, and the two Boolean flags
    ''' start False and are set independently.
    ''' </summary>
    Structure StructureCertidicadoDigital
        Dim confirma As Boolean
        Dim alteroucertificado As Boolean
        Dim dados As String
        Dim validade As Date
        Dim cnpjcertificado As String
        Dim cnpjcadastro As String
        Dim senha As String
        Dim senhacrypto As String
    End Structure
    Structure StructureConexaoVelmerex
        Dim tipoconexao As Integer
        Dim registro As Integer
        Dim tipoinclusaolicenca As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Holds a table name and column names as plain text (campocodigo, campodescricao, campoorder1,
    ''' campoorder2) next to a selected codigo and descricao. Any code that builds a query from
    ''' these members uses the text exactly as stored.
    ''' </summary>
    Structure Structureformulario
        Dim tabela_sql As String
        Dim campocodigo As String
        Dim campodescricao As String
        Dim campoorder1 As String
        Dim campoorder2 As String   ' campo order extra
        Dim codigo As Integer
        Dim descricao As String
        Dim titulo As String
        Dim tamanho As Integer
        Dim temordem As Boolean
        Dim atualizaloja As Boolean
        Dim podeexcluircodigo1 As Boolean
        Dim temstatusativo As Boolean
        Dim padraomarketplace As Boolean
        Dim TipoExportarGrid As Integer         ' 1- Habilita exportar Grid 2- Permite exportar toda grid
        Dim TipoExportarGridSelecao As Integer  ' 1- Habilita exportar Grid selecao 2- Permite exportar toda grid selecao

    End Structure

    ''' <summary>
    ''' botao_selecionar and so_botao_selecionar are independent Booleans; setting one does not
    ''' change the other. precovenda is a Single.
    ''' </summary>
    Structure StructureModelo
        Dim cod_modelo As Integer
        Dim descr_modelo As String
        Dim descr_marca As String
        Dim descr_genero As String
        Dim descr_categoria As String
        Dim cod_marca As Integer
        Dim botao_selecionar As Boolean
        Dim so_botao_selecionar As Boolean
        Dim cod_fornecedorfiltrar As Integer
        Dim precovenda As Single
        Dim confirma As Boolean
        Dim ativomp As Boolean
        Dim selecionarcor As Boolean
    End Structure

    Structure StructureModeloCor
        Dim cod_modelo As Integer
        Dim descr_modelo As String
        Dim cod_modelocor As Integer
        Dim cod_cor As Integer
        Dim descr_cor As String
        Dim qtdecores As Integer
        Dim confirma As Boolean
        Dim ativomp As Boolean
    End Structure

    ''' <summary>
    ''' exibirestoquezerado is an Integer rather than a Boolean, so it can carry more than two
    ''' states. faltasConfirma is a separate flag from confirma.
    ''' </summary>
    Structure StructureProduto
        Dim cod_modelo As Integer
        Dim tipoatribuir As String
        Dim confirma As Boolean
        Dim faltasCor As Integer
        Dim faltasLoja As Integer
        Dim faltasLojaFantasia As String
        Dim faltasOrienta As Integer
        Dim faltasNegativo As Integer
        Dim exibirestoquezerado As Integer

        Dim faltasConfirma As Boolean
    End Structure
    Structure StructureTamanho
        Dim codigo As Integer
        Dim descricao As String
        Dim qtdetamanhos As Integer
        Dim confirma As Boolean
    End Structure
    ''' <summary>
    ''' tipoconexao is numeric while localconexao is text, and the two are set independently. senha
    ''' is held as a plain String member.
    ''' </summary>
    Structure StructureUsuario
        Dim codigo As Integer
        Dim cod_tipo As Integer
        Dim descricao As String
        Dim descr_tipo As String
        Dim senha As String
        Dim maquina As String
        Dim serie As String
        Dim confirma As Boolean
        Dim cod_loja As Integer
        Dim tipoconexao As Integer
        Dim localconexao As String
    End Structure

    ''' <summary>
    ''' codigo is an Integer while codigopedido is a String, so the two can hold different forms of
    ''' identifier. The ultimo members keep previously used values until they are overwritten.
    ''' </summary>
    Structure StructurePedido
        Dim codigo As Integer
        Dim codigopedido As String
        Dim formulario As String
        Dim bonificacao As String
        Dim somenteselecionar As Boolean
        Dim dtemissao As Date
        Dim vltotal As Single
        Dim cod_fornecedor As Integer
        Dim somentevisualizar As Boolean
        Dim baseloja As Boolean
        Dim baselojacodigo As Integer
        Dim baselojaconfirma As Boolean
        Dim usouchamadaultimo As Boolean
        Dim ultimomodelousado As Integer
        Dim ultimomarcausado As Integer
        Dim ultimodescrmodelousado As String
        Dim ultimodescrgenerousado As String
        Dim confirma As Boolean
    End Structure

    Structure StructureFornecedor
        'Origem

        Dim codigo As Integer
        Dim fantasia As String
        Dim operacao As String
        Dim pedidocompra As Boolean
        Dim mostrartodos As Boolean
        Dim mostrarelecionar As Boolean
        Dim somenteselecionar As Boolean
        Dim mostrarbotaosalvar As Boolean ' Financeiro
        Dim permitirindefinido As Boolean ' Usar Fornecedor 0
        Dim leituraXML As Boolean 'Xml Pagar Nota
        ''' <summary>
        ''' Stored as an Integer, unlike the text members of this structure.
        ''' </summary>
        Dim chavecnpjfornecedor As Integer
        Dim nomeform As String ' nome do formulário que chamou o form
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' This structure and the three after it share the operacao, confirma and, where present,
    ''' mostrartipo members. This one also carries estado, razao, pessoa and form.
    ''' </summary>
    Structure Structurecamposendereco
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean
        Dim estado As String

        Dim razao As String
        Dim pessoa As Integer
        Dim form As String

    End Structure
    Structure Structurecamposfone
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean

    End Structure
    Structure Structurecamposinternet
        Dim operacao As String
        Dim confirma As Boolean
        Dim mostrartipo As Boolean

    End Structure

    Structure StructurecamposRenda
        Dim operacao As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Numeric origem and destino codes are paired with description strings. Nothing here keeps a
    ''' code and its description in step; the code that sets them must update both.
    ''' </summary>
    Structure StructureOrigemDestino
        Dim origem As Integer
        Dim destino As Integer
        Dim origem_descr As String
        Dim destino_descr As String
        Dim confirma As Boolean
    End Structure

    Structure StructureTransferencia
        Dim codigo As Integer
        Dim formulario_chamada As String
        Dim operacao As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' tipo is an Integer with no range enforced here.
    ''' </summary>
    Structure StructureInventario
        Dim codigo As Integer
        Dim tipo As Integer
        Dim carregou_online As Boolean ' suspenso: variável está carregando online
        Dim confirma As Boolean
    End Structure

    Structure StructureDesconto
        Dim codigo As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' selecionar and confirma are separate flags. inventario_inicial is an Integer.
    ''' </summary>
    Structure StructureLoja
        Dim codigo As Integer
        Dim confirma As Boolean
        Dim siglaloja As String
        Dim fantasia As String
        Dim inventario_inicial As Integer
        Dim selecionar As Boolean
    End Structure

    Structure StructureMotorista
        Dim codigo As Integer
        Dim confirma As Boolean
    End Structure
    ''' <summary>
    ''' qtdmaxdevolve and qtddevolve are independent Integers. The structure does not keep
    ''' qtddevolve at or below qtdmaxdevolve, so any such limit has to be checked by the code that
    ''' fills them.
    ''' </summary>
    Structure StructureDefeito
        Dim codigo As Integer
        Dim verbotaonoestoque As Boolean
        Dim formulario_chamada As String
        Dim operacao As String
        Dim confirma As Boolean
        Dim qtdmaxdevolve As Integer
        Dim qtddevolve As Integer
    End Structure

    ''' <summary>
    ''' Loja and loja-estoque values are stored in pairs: a fantasia string plus a code for each.
    ''' The two pairs can differ.
    ''' </summary>
    Structure StructureRecebimento
        Dim chave_recebecabec As Integer     'cód da chave do cabeçalho ao manipular
        Dim pedido As String
        Dim fornecedor As String
        Dim nota As String
        Dim serie As String
        Dim emissao As Date
        Dim valornf As Single
        Dim loja_fantasia As String
        Dim loja_fantasiaestoque As String
        Dim cod_loja As Integer
        Dim cod_lojaestoque As Integer
        Dim botoes_correcao As Boolean
        Dim botao_selecionar As Boolean   'se o form de chamada mostra botão SELECIONAR
        Dim confirma As Boolean
    End Structure

    Structure StructureRecebimentoLoja
        Dim numeronota As Integer
        Dim valornota As Single
        Dim emissaonota As Date
        Dim tituloformulario As String
        Dim perguntaformulario As String
        Dim labelfornecedor As String
        Dim labelpedido As String
        Dim nomeform As String
        Dim confirma As Boolean

    End Structure

    ''' <summary>
    ''' grid holds a reference to a DevExpress GridView. Copying the structure copies only that
    ''' reference, so both copies point at the same grid. The xml, xmloriginal1 and xmloriginal2
    ''' strings are independent members.
    ''' </summary>
    Structure StructureLayout
        Dim grid As GridView
        Dim nome As String
        Dim nomeform As String
        Dim nomegrid As String
        Dim xml As String
        Dim indicexml As Integer
        Dim xmloriginal1 As String
        Dim xmloriginal2 As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Holds several folder path strings side by side with per-area online flags. All the Booleans
    ''' start False until set.
    ''' </summary>
    Structure StructureDigital
        Dim nome_completo As String
        Dim pasta_fotos As String
        Dim pasta_docpagar As String
        Dim pasta_funcionarios As String
        Dim pasta_crediario As String
        Dim pasta_google As String
        Dim opcao As String
        Dim tipo As Integer
        Dim so_exibir As Boolean
        Dim pagar_ou_funcionario As String
        Dim autenticacaoefetuada As Boolean
        Dim arquivosonline As Boolean
        Dim fotosonline As Boolean
        Dim pagaronline As Boolean
        Dim funcionariosonline As Boolean
        Dim tipodocfoto As Integer
        Dim temfoto As Boolean
        Dim xmlpagar As String
        Dim xmlrecebimento As String
    End Structure

    ''' <summary>
    ''' preco and precoparcelado are Singles; pontos is a separate Integer.
    ''' </summary>
    Structure StructurePegaPreco
        Dim nomeform As String
        Dim confirma As Boolean
        Dim preco As Single
        Dim precoparcelado As Single
        Dim pontos As Integer
    End Structure

    ''' <summary>
    ''' codnota is a String while codtitulo is an Integer. xml and leituraXML sit next to the usual
    ''' confirma flag.
    ''' </summary>
    Structure StructurePagarNota
        Dim codnota As String
        Dim codtitulo As Integer
        Dim codigofornecedor As Integer
        Dim opcao_lancamento As Integer
        Dim dtemissao As Date
        Dim fornecedor As String
        Dim grupo As String
        Dim subgrupo As String
        Dim valor As Single
        Dim exibirsalvar As Boolean
        Dim nomeform As String

        Dim leituraXML As Boolean 'Xml Pagar Nota
        Dim xml As String 'Xml Pagar Nota


        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Three start/end pairs and two memoria pairs. Every Date member is Date.MinValue until set,
    ''' and nothing here makes inicio earlier than final.
    ''' </summary>
    Structure StructurePegaData
        ''' Vendas por Periodo
        Dim inicio As Date
        Dim final As Date
        '''' vendas por período Loja
        Dim inicio2 As Date
        Dim final2 As Date
        Dim inicio3 As Date
        Dim final3 As Date
        Dim valor As Single

        Dim tipo As Integer
        Dim titulo As String
        Dim codloja As Integer
        Dim coraux As String
        Dim codmodelocor As Integer

        Dim dtiniciomemoria1 As Date
        Dim dtfinalmemoria1 As Date
        Dim dtiniciomemoria2 As Date
        Dim dtfinalmemoria2 As Date

        Dim confirma As Boolean
    End Structure
    Structure StructurePegaDataVenda
        Dim inicio As Date
        Dim final As Date
        Dim confirma As Boolean
    End Structure
    ''' <summary>
    ''' Holds model, color, size and two store codes with matching description strings. x, y and the
    ''' two dtgiro dates are further independent members.
    ''' </summary>
    Structure StructureTransferenciaAuto

        Dim cod_modelo As Integer
        Dim cod_modelocor As Integer
        Dim cod_tamanho As Integer

        Dim cod_lojasaida As Integer
        Dim cod_lojaentrada As Integer


        Dim descricao_modelo As String
        Dim descricao_modelocor As String
        Dim descricao_tamanho As String

        Dim descricao_loja As String

        Dim qtdestoque As Integer


        Dim confirma As Boolean

        Dim x As Integer
        Dim y As Integer

        Dim dtgiro1 As Date
        Dim dtgiro2 As Date


    End Structure
    ''' <summary>
    ''' The largest structure after StructureMarketPlace. The wc_imp_ strings are separate members
    ''' from codigosefaz, mensagemsefaz, chaveacesso, linkpdf and linkxml, so writing one set leaves
    ''' the other unchanged.
    ''' </summary>
    Structure StructureNFE
        Dim procedencia As String
        Dim selecionar As Boolean
        Dim emissorloja As String
        Dim operacao As String
        Dim pessoa As Integer
        Dim codemissor As Integer
        Dim codcfop As Integer
        Dim codnota As Integer
        Dim numeronota As Integer
        Dim codtransportadora As Integer
        Dim codtransferencia As Integer
        Dim transferenciadefeito As String
        Dim codstatus As Integer
        Dim chaveacesso As String
        Dim linkpdf As String
        Dim linkxml As String

        Dim codigosefaz As String
        Dim mensagemsefaz As String

        Dim dataemissao As Date
        Dim codigodestino As Integer
        Dim numeroextrato As String
        Dim cnpjemissor As String

        Dim confirma As Boolean
        Dim tipoemissao As String
        Dim mostratodosemissores As Boolean
        Dim cceseq As Integer

        Dim estadoemissor As String

        ''' <summary>
        ''' A text tag member stored alongside the notamarketplace flags and codpedidomp.
        ''' </summary>
        Dim TAG_Velmerex As String
        Dim notamarketplace As Boolean
        Dim notamarketplaceVE As String '(venda estorno)
        Dim notamarketplacepuxarbase64 As Boolean
        Dim codpedidomp As Integer

        Dim wc_imp_codigosefaz As String
        Dim wc_imp_mensagemsefaz As String
        Dim wc_imp_chaveacesso As String
        Dim wc_imp_linkpdf As String
        Dim wc_imp_linkxml As String

        ''' <summary>
        ''' A String member, so any Base64 PDF content it holds is kept as text.
        ''' </summary>
        Dim wc_base64PDF As String

        Dim wl_visualizarINI As Boolean
        Dim wl_tiraentertag As Boolean
        Dim wl_confirmaINI As Boolean

        Dim wl_novopadrao As Boolean

        Dim wc_arquivoini As String

        Dim wl_apenasmostrarXML As Boolean
        Dim wc_xmlvisualizacaoretorno As String

        Dim wl_xmlemtexto As Boolean

        Dim wl_correcao_ocorrencia As Boolean

    End Structure
    ''' <summary>
    ''' cep and numero are Strings, so leading zeros and non-digit characters are kept as given.
    ''' cidadeibge is an Integer.
    ''' </summary>
    Structure StructureNFEDestino
        Dim confirma As Boolean
        Dim codigo As Integer
        Dim codpessoa As Integer
        Dim razao As String
        Dim cpf As String
        Dim rg As String
        Dim cnpj As String
        Dim ie As String
        Dim cep As String
        Dim tipologradouro As String
        Dim logradouro As String
        Dim numero As String
        Dim complemento As String
        Dim bairro As String
        Dim cidade As String
        Dim estado As String
        Dim cidadeibge As Integer
        Dim email As String
        Dim fone As String
    End Structure
    Structure StructureNFEProduto
        Dim codmodelo As Integer
        Dim codmodelocor As Integer
        Dim codproduto As Integer
        Dim codtamanho As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Three button caption strings and an Integer retorno. retorno is 0 until something assigns
    ''' it, so a reader cannot tell an unset value from an assigned 0.
    ''' </summary>
    Structure StructureConfirmaOpcoes
        Dim corpo As String
        Dim titulo As String
        Dim botao1 As String
        Dim botao2 As String
        Dim botao3 As String
        Dim retorno As Integer
    End Structure

    ''' <summary>
    ''' valor is an Integer here, unlike the Single valor members in other structures.
    ''' </summary>
    Structure StructureMenuComissoes
        Dim valor As Integer
        Dim codloja As Integer
        Dim nomeloja As String
        Dim titulo As String
        Dim tabela As String
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Carries two sets of values, codigo/nome/confirma and
    ''' codvendedor/nomevendedor/confirmavendedor, that are set and read separately.
    ''' </summary>
    Structure StructureFuncionario
        Dim codigo As Integer
        Dim nome As String
        Dim operacao As String

        Dim verbotoes As Boolean ' Altera Insere exclui

        Dim so_selecionar As Boolean
        Dim codvendedor As Integer
        Dim nomevendedor As String
        Dim confirmavendedor As Boolean

        Dim confirma As Boolean

    End Structure

    Structure StructureMarca
        Dim codigo As Integer
        Dim descricao As String
        Dim seleciona As Boolean
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' Two String members and no confirma flag.
    ''' </summary>
    Structure structureLocal

        Dim melhoresmarcas As String
        Dim melhoresmodelos As String
    End Structure

    ''' <summary>
    ''' iniciobuscacompa and finalbuscacompa are Date.MinValue until set. confirmacpfcnpj and
    ''' confirma are separate flags.
    ''' </summary>
    Structure structureCliente
        Dim codigo As Integer
        Dim nome As String
        Dim codpessoa As Integer
        Dim cpf As String
        Dim cnpj As String
        Dim sovisualizar As Boolean
        Dim confirma As Boolean
        Dim confirmacpfcnpj As Boolean
        Dim tituloconfirmacpfcnpj As String
        Dim nomeform As String
        Dim exibirpessoa As Boolean
        Dim iniciobuscacompa As Date
        Dim finalbuscacompa As Date
        Dim consultacompracontrato As Boolean

    End Structure

    ''' <summary>
    ''' codigofinanceiro and codfinanceiro are distinct members; writing one does not change the
    ''' other. The tipobaixaestorno members form their own group with a separate confirma flag.
    ''' </summary>
    Structure structureConcilia

        Dim moduloconciliacao As Boolean

        Dim codigoarquivo As Integer
        Dim linhaarquivodataset As Integer
        Dim codigotransacao As Integer

        Dim codigofinanceiro As Integer
        Dim nomearquivo As String
        Dim codvendapagto As Integer
        Dim codfinanceiro As Integer
        Dim datainicio As Date
        Dim datafinal As Date
        Dim opcao As Integer '(1- MostraNaoConciliados 2-Mostratodos 3-manual, 4-AutomatizarBaixa, 5- Outros )
        Dim confirma As Boolean
        Dim codigoloja As Integer
        Dim nomeloja As String
        Dim confirmaloja As Boolean

        Dim codadm As Integer
        Dim nsu As String

        Dim codstatus As Integer
        Dim descrstatus As String
        Dim auxtipo As String ' incluído para utilização no pedido de compra
        Dim tipobaixaestorno As Integer
        Dim tipobaixaestornodata As Date
        Dim tipobaixaestornoconfirma As Boolean

        Dim nomeform As String
        Dim databaixa As Date
        Dim zenmetec_codcorreto As Integer
        Dim zenmetec_codlancado As Integer
        Dim zenmetec_descrcorreto As String
        Dim zenmetec_descrlancado As String
        Dim conciliacaowbuy As Boolean
    End Structure

    ''' <summary>
    ''' negativar is an Integer and codstatus is numeric. textonegativa and descricao are separate
    ''' text members.
    ''' </summary>
    Structure structureCredChamado
        Dim codigo As Integer
        Dim codcli As Integer
        Dim nomecliente As String
        Dim tipo As Integer
        Dim tipoedit As Boolean
        Dim codstatus As Integer
        Dim codchamadobase As Integer
        Dim negativar As Integer
        Dim descricao As String
        Dim datacontato As Date
        Dim operacao As String
        Dim confirma As Boolean
        Dim textonegativa As String
    End Structure

    ''' <summary>
    ''' Score and restriction values appear twice: as Integers (pegarestricao, pegascore) and as
    ''' Strings (acsp_restricao, acsp_score). The structure does not keep the two forms in step.
    ''' </summary>
    Structure structureCrediario
        Dim codigo As Integer
        Dim codigoparcela As Integer
        Dim limitec As Single
        Dim limites As Single
        Dim confirma As Boolean
        Dim pegaentrada As Single
        Dim confirmaentrada As Boolean
        Dim pegarestricao As Integer
        Dim pegascore As Integer
        Dim acsp_restricao As String
        Dim acsp_score As String
        Dim origemanalise As Integer
        Dim confirmascore As Boolean
        Dim codplanoescolhido As Integer
        Dim descrplanoescolhido As String
        Dim lojaretaguarda As String
        Dim ncontrato As String
        Dim descrparcela As String
        ''' <summary>
        ''' liberamulta and liberajuros are Integers, while confirmajuros is a Boolean.
        ''' </summary>
        Dim liberamulta As Integer
        Dim liberajuros As Integer
        Dim valortotalacordo As Single
        Dim valortotalacordoavista As Single
        Dim tipoacordo As Integer
        Dim confirmajuros As Boolean
        Dim tipoconsulta As String
        Dim codigovalidacaocelular As String
        Dim confirmavalidacaocelular As Boolean
        Dim alteravencecaixa As Boolean
        Dim alteravencemargem As Integer
        Dim alteravalorcaixa As Boolean
        Dim alteravalormargem As Single
        Dim protesto As Integer
        Dim valorprotesto As Single
        Dim valorparcela As Single
        Dim valorparcelacorrigido As Single
        Dim lojaacordo As Integer
    End Structure

    ''' <summary>
    ''' precounico, precoinicial and precofinal are independent Singles. The structure does not
    ''' enforce that precoinicial is at most precofinal.
    ''' </summary>
    Structure structurePromocao
        Dim codcabec As Integer
        Dim codlista As Integer
        Dim descrlista As String
        Dim valorcombo As Single
        Dim operacao As String
        Dim sovisualizar As Boolean
        Dim promobrinde As Boolean
        Dim percentualdesconto As Single
        Dim codtipo As Integer
        Dim confirmadesconto As Boolean
        Dim tipoprecopromo As Integer
        Dim precounico As Single
        Dim precoinicial As Single
        Dim precofinal As Single
        Dim confirmapreco As Boolean
        Dim confirma As Boolean
        Dim nomeform As String
        Dim tipoaltera As Integer

    End Structure

    ''' <summary>
    ''' valor, valorsaldo and valortotal are independent Singles with no relation enforced here. The
    ''' NSU string comes with its own confirmaNSU flag.
    ''' </summary>
    Structure StructureEscolherForma
        Dim cod_forma As Integer
        Dim cod_grupo As Integer
        Dim IDforma As String
        Dim valor As Single
        Dim valorsaldo As Single
        Dim valortotal As Single
        Dim parcelas As Integer
        Dim descontoforma As Single
        Dim descontoacumulado As Boolean
        Dim mostrartroco As Boolean
        Dim codunico As Integer
        Dim nomeform As String
        Dim captionbotao As String
        Dim NSU As String
        Dim confirma As Boolean
        Dim confirmaNSU As Boolean
        Dim TEF As Boolean
        Dim codigobandeira As String
        Dim permitecorrecaodinheiro As Boolean
        Dim confirmacorrigeforma As Boolean
        Dim codigoloja As Integer

    End Structure

    ''' <summary>
    ''' datapagto starts at Date.MinValue and vlpago at 0 until set.
    ''' </summary>
    Structure StructureCredbaixa

        Dim datapagto As Date
        Dim vlpago As Single
        Dim lojapagamento As Integer
        Dim confirma As Boolean
    End Structure

    ''' <summary>
    ''' percentualcupom is an Integer, so it holds whole percentages only, while percentual_reativa
    ''' is a Single and can carry fractions.
    ''' </summary>
    Structure StructureCashBack

        Dim codigo As Integer
        Dim confirma As Boolean
        Dim codtexto As Integer ' Código do cadastro de Texto
        Dim descricaotexto As String 'descrição do texto
        Dim texto As String
        Dim confirmatexto As Boolean

        Dim codigoclinte As Integer
        Dim dtefetiva As Date 'data efetiva
        Dim codtipocashcupom As Integer
        Dim codigomensagem As Integer
        Dim percentualcupom As Integer
        Dim validadecupom As Integer
        Dim selecionacupom As Boolean ' se vai realmente entrar com o texto do cupom verificar  confirmacahcupom
        Dim codigocupom As Integer
        Dim apenasmsginicial As Boolean ' apenas mostra a mensagem notificação selecionada
        Dim codtipocupom As Integer 'código do tipo do cupom
        Dim confirmatipocupom As Boolean 'tem que verificar o tipo  do cupom para mosta se é o correto

        Dim confirma_reativa As Boolean '  Para validar se o cupom foi reativado em vez de ser excluido
        Dim valiade_reativa As Date ' tem que alterar a validade do cupom
        Dim percentual_reativa As Single 'Tem que alterar o percentual no cadastro de cashback
    End Structure

    ''' <summary>
    ''' Holds several user and password string pairs side by side with the sms_api flag and apikey.
    ''' Which pair a caller reads is decided outside this structure.
    ''' </summary>
    Structure StructureSMS
        Dim usuario As String
        Dim senha As String
        Dim fone As String
        Dim mensagem As String
        Dim retorno As String

        Dim confirma As Boolean
        ''' <summary>
        ''' qtdsmsextra comes with its own confirmation flag, separate from confirma.
        ''' </summary>
        Dim qtdsmsextra As Integer
        Dim confirmasmsextra As Boolean

        Dim sms_api As Boolean '  Configurações de SMS API
        Dim apikey As String
        Dim phonenumber As String

        Dim zenvia_usuario As String
        Dim zenvia_senha As String

        Dim comtele_usuario As String
        Dim comtele_senha As String
    End Structure

    ''' <summary>
    ''' cpf is stored as a String, so formatting and leading zeros are kept as given.
    ''' </summary>
    Structure StructureValeTroca
        Dim codigo As Integer
        Dim nome As String
        Dim cpf As String

        Dim confirma As Boolean

    End Structure

    ' 11.10.2018 - Classe para manipulação da folha de pagamento
    Structure StructureFolha

        ''' <summary>
        ''' anoref and mesref are separate Integers. Nothing here limits mesref to 1 through 12.
        ''' </summary>
        Dim codfunc As Integer
        Dim nome As String
        Dim anoref As Integer
        Dim mesref As Integer
        Dim tiporecibo As Integer
        Dim operacao As String
        Dim confirma As Boolean
        Dim impressaolojaok As Boolean

    End Structure

    ' (043) 29/10/2019 Classe para manipulação do repositorio de XML - Repositório
    Structure StructureRepositorioXML
        ''' <summary>
        ''' codigolojadestino, codigofornecedor and codigofornecedorendereco are numeric. The
        ''' matching names and CNPJ are kept as text.
        ''' </summary>
        Dim codigo As Integer
        Dim capturaautomatica As Boolean
        Dim opcoesstatus As Integer
        Dim emissao As Date
        Dim fantasialojadestino As String
        Dim codigolojadestino As Integer
        Dim codigofornecedor As Integer
        Dim codigofornecedorendereco As Integer
        Dim fantasiafornecedor As String
        Dim cnpjfornecedor As String
        Dim numeronf As String
        Dim chaveacesso As String
        Dim notareferencia As Integer 'Utilizar em eventos de cadastrar nfe
        ''' <summary>
        ''' An observation string with its own confirmation flag, separate from any other confirma.
        ''' </summary>
        Dim obscontaspagar As String
        Dim confirmaobscontaspagar As Boolean
    End Structure

    ' (044) 21/03/2019 CanalMarketPlace
    Structure StructureCanalMP
        ''' <summary>
        ''' descricao and descricaomp are separate description strings.
        ''' </summary>
        Dim codigo As Integer
        Dim descricao As String
        Dim descricaomp As String
        Dim confirma As Boolean
    End Structure

    ' (044) 22/03/2019 MarketPlace
    Structure StructureMarketPlace
        ''' <summary>
        ''' Groups several areas in one value type: product links, authentication, order status,
        ''' stock, orders, address routing and invoicing. Copying stMarketPlace copies all of these
        ''' members at once.
        ''' </summary>
        Dim codmodelo As Integer
        Dim codmodelomp As Integer
        Dim operacao As String
        Dim ativo As Boolean '  Utilizar ao pedir produtos (somente ativo)
        Dim linkfoto As String
        Dim indicefoto As Integer
        Dim ultimocaminhofoto As String
        Dim nomeform As String

        Dim confirma As Boolean

        '  Autenticação na Integração com MRKT
        Dim usarskuantigo As Boolean
        Dim skuantigo As String
        Dim autenticacao_ok As Boolean 'o tempo de validade token a ser verificado

        Dim token As String
        ''' <summary>
        ''' Starts at Date.MinValue. Until a token time is stored, any elapsed-time comparison
        ''' against the current time sees a very large span.
        ''' </summary>
        Dim hora_token As Date

        Dim erroautenticacao As String
        '  Configiração de Autenticação /BD
        Dim clienteid As String
        Dim clientsecret As String
        Dim apiuser As String
        Dim apisecret As String

        ''' <summary>
        ''' A second credential set parallel to clienteid, clientsecret, apiuser and apisecret. The
        ''' two sets are stored independently.
        ''' </summary>
        Dim testeclienteid As String
        Dim testeclientsecret As String
        Dim testeapiuser As String
        Dim testeapisecret As String

        '  Configiração de StatusOrder/BD
        Dim StatusCode As Integer
        ''' <summary>
        ''' A String kept beside the numeric StatusCode.
        ''' </summary>
        Dim Resposta400 As String

        ' Atualizar Estoque
        Dim codmodeloatualizaestoque As Integer
        Dim atualizarapenasprecos As Boolean 'Atualizar Estoque  (preço/estoque) ou apenas preço
        ' Pedidos Marketplace
        Dim codpedido As Integer
        Dim confirmapedido As Boolean
        Dim codstatusatual As Integer
        Dim codnovostatus As Integer
        Dim idplugg As String
        Dim localchamada As String
        ''' <summary>
        ''' valorpedido, valorsubtotal, valorfrete and valordesconto are independent Singles. No sum
        ''' relation among them is enforced here.
        ''' </summary>
        Dim valorpedido As Single
        Dim destinatariopedido As String
        Dim idplugg_erro As String
        Dim valorsubtotal As Single
        Dim valorfrete As Single
        Dim valordesconto As Single
        'Atualizar Enderecos
        Dim optdirecionamento As Integer
        Dim lojadirecionamento As Integer
        Dim lojanaoescolher As Integer
        Dim fantasiadirecionamento As String
        Dim confirmadirecionamento As Boolean
        Dim motivorecusaatendimento As String

        'Nota Fiscal
        Dim sucessonfe As Boolean
        Dim tipofatura As String
        Dim codigonotavenda As Integer
        Dim confirmanfe As Boolean
        Dim codigolojavirtual As Integer
        Dim imprimiritensdanfeetq As Boolean
        Dim enviararquivoxml As Boolean
        Dim status_apos_emitir_nfe As Boolean
        Dim tipovalidacaodados As Integer
        Dim confirmaeditarproduto As Boolean
        Dim confirmoueditaescolha As Boolean
        Dim confirmoueditadados As Boolean

        Dim tipofotoproduto As Integer
        Dim erroexibirpdf As Boolean

        Dim devolucao_cancelamento As String

        Dim wn_opcaovelmerex As Integer 'FMarketPLace_registro
        Dim wc_errointegracaopedido As String

        Dim marketplaceavancado As Boolean
        Dim estoqueautomatico As Boolean

        Dim consultagrupos As Integer
        Dim consultagruposdescricaocanal As String

        ''' <summary>
        ''' Note number, series and the natop value are held as Strings.
        ''' </summary>
        Dim nfe_auto_nota As String
        Dim nfe_auto_serie As String
        Dim nfe_auto_natop As String

        Dim confirmatransferenciamultipla As Boolean
        Dim pedidoentrelojas As Boolean

        Dim codcontafull As Integer
        Dim confirmacontafull As Boolean
    End Structure

    ''' <summary>
    ''' senha is a plain String member next to usuario.
    ''' </summary>
    Structure StructureLogin
        Dim usuario As String
        Dim senha As String
        Dim confirma As Boolean
    End Structure

    'Picking
    Structure StructurePicking
        ''' <summary>
        ''' confirmanumerico is an Integer, unlike the Boolean confirm members elsewhere, so it can
        ''' carry more than two outcomes.
        ''' </summary>
        Dim confirmanumerico As Integer
        Dim confirmaredirecionamento As Boolean
        Dim lojaredirecionamento As Integer
    End Structure

End Module
