Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports System.Net.Http
Imports LordaNor.VariaveisPublicas
Partial Module automatizacao_status

    ''' <summary>
    ''' Runs the whole automatic invoicing of one marketplace order. Each step runs only while vf is
    ''' True, so the first failure message is the one returned and recorded.
    ''' </summary>
    Public Function MP_AutoEmissaoNFE(wn_codigopedido As Integer, wc_tipofatura As String, wl_emissaolote As Boolean) As DataTable
        'Rotina executada automaticamente pelo servidor de foma a value pedidos
        'Esta rotina executa as tratativas e emite as notas do marketplace conforme param. da loja.

        'Status utilizados para processamento:
        '@codigo	descricao						                                                @ef	@ex
        '6	        NOTA FISCAL A EMITIR							                                S	N
        '7	        NOTA FISCAL MK EMITIDA XML ENVIADO				                                S	S
        '8	        NOTA FISCAL MK EMITIDA XML NÃO ENVIADO							                S	S
        '9	        Transferência de loja de/para. NFe                                              S	N
        '10	    Transferência de loja de/para. NF Transferência							        S	S
        '12	    PEDIDO COM MARGEM PARA EMISSÃO PARA ATENDIMENTO AO CLIENTE.			            S	N
        'Retorno do frame:
        ' Dataset com Tabelas:
        '1 - pedido -> @codigo em questão
        '2 - transportadora  -> para o pedido em questão
        '3 - loja -> Emitente da NF
        '4 - loja_1 -> Seleção de lojas indicado no pedido
        '5 - contato -> Se houver, contato da transportadora em questão
        'Itens da Tabela produtos carregados anteriormente na tela.
        'Onde vamos avaliar:
        'Se o canal está marcado para emitir NF automaticamente.
        'Se o status está correto:
        'Se a loja está marcada para emitir a nota (ou se pertence a relação de emissão por prioridade),
        'Se as quantidade em estoque (física disponível = maior ou igual a quantidade do pedido) permite emissão.
        'Se está marcado para emitir a NF-e ou a TNF
        Dim i As Integer
        Dim l_andamento As Boolean = True

        Dim dt_retorno As New DataTable("retorno")
        ' The result has a single row. vf stays False and the codes stay 0 until a step succeeds,
        ' and novostatus 0 means the order status is left as it is.
        dt_retorno.Columns.Add("vf", GetType(Boolean))
        dt_retorno.Columns.Add("mensagem", GetType(String))
        dt_retorno.Columns.Add("codigonota", GetType(Integer))
        dt_retorno.Columns.Add("numeronota", GetType(Integer))
        dt_retorno.Columns.Add("novostatus", GetType(Integer))
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0)("vf") = False
        dt_retorno.Rows(0)("mensagem") = ""
        dt_retorno.Rows(0)("codigonota") = 0
        dt_retorno.Rows(0)("numeronota") = 0
        dt_retorno.Rows(0)("novostatus") = 0

        Dim ds_tela As New DataSet

        Try
            'Carregar o mp_pedido e seus itens e principais tabelas e consistis relacionados.
            If wc_tipoacesso = "D" Then
                ds_tela = WebServiceLocal.frmMP_CarregarEmissaoNFE(wn_wregcliente, wn_codigopedido, wc_tipoacesso)
            Else
                Dim wsi_cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsi_cliente = criar_obj_web(0)
                ds_tela = wsi_cliente.frmMP_CarregarEmissaoNFE(wn_wregcliente, wn_codigopedido, wc_tipoacesso)
            End If
            ' An empty dataset counts as a load failure. An exception keeps its own message
            ' instead.
            If ds_tela.Tables.Count = 0 Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível carregar tabelas iniciais para emissão NFe."
                dt_retorno.Rows(0)("vf") = False
            Else
                dt_retorno.Rows(0)("vf") = True
            End If
        Catch ex As Exception
            dt_retorno.Rows(0)("mensagem") = ex.Message
            dt_retorno.Rows(0)("vf") = False
        End Try

        'No processo de geração automática normalmente sempre vázão estoques negativos, pois o pedido foi gerado no marketplace,
        'Portanto, uma exceção é o processo automático de geração de notas.
        'Vamos liberar a geração automática, se o estoque disponível for mais que o necessário para o pedido, caso seja menor ou igual não faz processo automático.

        Dim n_numitem As Integer = 0
        Dim l_liberar As Boolean = False
        ' In batch mode l_liberar starts True. Neither the status 6 store permission nor the
        ' status 9 transfer rule can then block the order, and a failed margin check is ignored
        ' below.
        If wl_emissaolote Then
            l_liberar = True
        End If

        If dt_retorno.Rows(0)("vf") = True Then
            'Para cada verificação você pode gravar o status alterado.
            Select Case ds_tela.Tables("mp_pedido").Rows(0)("cod_status")
                ' Only statuses 6 and 9 can be processed. Any other status keeps its value and is
                ' recorded in history with this message.
                Case 6
                    If Not wl_emissaolote Then
                        If ds_tela.Tables("mp_parametros").Rows(0)("auto_prioridade") = True Then
                            If ds_tela.Tables("mp_parametros").Rows(0)("auto_codlojaprioridade") = ds_tela.Tables("mp_pedido").Rows(0)("cod_lojaacao") Then
                                If CBool(ds_tela.Tables("mp_parametros").Rows(0)("auto_emiteprioridade")) Then
                                    l_liberar = True
                                    n_numitem = ds_tela.Tables("mp_parametros").Rows(0)("auto_qtdemissaoprioridade")
                                End If
                            End If
                        End If
                        If Not l_liberar Then
                            ' When the priority store did not release the order, the store acting
                            ' on it must have auto_emitenf set in mp_autolojaatende.
                            l_liberar = Rotinas.find_dataset_boolean(ds_tela.Tables("mp_autolojaatende"), "cod_loja", "auto_emitenf", ds_tela.Tables("mp_pedido").Rows(0)("cod_lojaacao"))
                            n_numitem = ds_tela.Tables("mp_parametros").Rows(0)("auto_qtdemissaoatende")
                        End If

                        ' An empty message with vf False means a silent skip. novostatus stays 0
                        ' and the message is empty, so no status change and no history entry are
                        ' written at the end.
                        If Not l_liberar Then
                            dt_retorno.Rows(0)("mensagem") = ""
                            dt_retorno.Rows(0)("vf") = False
                        End If
                    End If
                Case 9
                    ' Transfers use no margin, so each item's stock must cover its own quantity.
                    n_numitem = 0
                    For i = 0 To ds_tela.Tables("mp_autolojatransfere").Rows.Count - 1
                        With ds_tela.Tables("mp_autolojatransfere").Rows(i)
                            ' The first rule whose origin and destination stores match decides the
                            ' outcome. If that rule is not enabled, later rows are not consulted.
                            If .Item("cod_loja") = ds_tela.Tables("mp_pedido").Rows(0)("cod_loja") And .Item("cod_lojadestino") = ds_tela.Tables("mp_pedido").Rows(0)("cod_lojadestino") Then
                                If .Item("auto_emitenf") = True Then
                                    l_liberar = True
                                End If
                                Exit For
                            End If
                        End With
                    Next
                    If Not l_liberar Then
                        ' This is the same silent skip as status 6, used when no enabled transfer
                        ' rule matches the order's origin and destination stores.
                        dt_retorno.Rows(0)("mensagem") = ""
                        dt_retorno.Rows(0)("vf") = False
                    End If
                Case Else
                    dt_retorno.Rows(0)("mensagem") = "STATUS INVÁLIDO PARA EMISSÃO DE NFE/DECLARAÇÃO."
                    dt_retorno.Rows(0)("vf") = False
            End Select
        End If

        'Avaliar se existe estoque suficiente na loja faturadora para emissão da NFE.
        Dim l_margem As Boolean = True
        If dt_retorno.Rows(0)("vf") = True Then
            For i = 0 To ds_tela.Tables("mp_pedidoitem").Rows.Count - 1
                With ds_tela.Tables("mp_pedidoitem").Rows(i)
                    'Avaliar se existem itens com estoques negativos, caso esteja marcado para gerar nota nesta situação, não checa o estoque.
                    If .Item("estoquemomento") <= n_numitem + .Item("qtd") - 1 Then
                        l_margem = False
                        Exit For
                    End If
                End With
            Next
        End If
        ' l_margem can only turn False while vf is still True, so this never replaces an earlier
        ' failure message.
        If Not l_margem And Not wl_emissaolote Then
            dt_retorno.Rows(0)("mensagem") = "SEM MARGEM CONFIGURADA PARA EMISSÃO AUTOMÁTICA."
            dt_retorno.Rows(0)("vf") = False
        End If

        'Consistências iniciais
        If wc_tipofatura = "N" Then
            If dt_retorno.Rows(0)("vf") = True Then
                If ds_tela.Tables("loja").Rows.Count = 0 Then
                    dt_retorno.Rows(0)("mensagem") = "Emissor para a NF-e não encontrado."
                    dt_retorno.Rows(0)("vf") = False
                Else
                    ' The loja table must hold exactly one issuer, because the CFOP selection
                    ' reads only its first row.
                    If ds_tela.Tables("loja").Rows.Count > 1 Then
                        dt_retorno.Rows(0)("mensagem") = "Emissor para a NF-e tem que ser exclusivo."
                        dt_retorno.Rows(0)("vf") = False
                    End If
                End If
            End If
        End If

        Dim c_tabelacfop As String = ""

        'Consistir dados antes de montar os parametros para emitir a NFe.
        If wc_tipofatura = "N" Then
            Dim dt_consiste As New DataTable("consiste")
            If dt_retorno.Rows(0)("vf") = True Then
                dt_consiste = MP_AutoConsistenciasIniciaisNota(ds_tela)
                If dt_consiste.Rows(0)("vf") = False Then
                    dt_retorno.Rows(0)("mensagem") = dt_consiste.Rows(0)("mensagem")
                    dt_retorno.Rows(0)("vf") = False
                Else
                    c_tabelacfop = dt_consiste.Rows(0)("tabelacfop")
                End If
            End If
        End If

        'Rotina criada para preencher as tabelas necessárias para apresentar a emissão da NF Sefaz.
        ' O objetivo é que se veja uma emulação da emissão da NFe.

        If dt_retorno.Rows(0)("vf") = True Then
            'Montar as tabelas e colunas sll_nfeaut,sll_nfeautd
            If Not preencher_dados_basicos_auto(ds_tela, c_tabelacfop) Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível preencher os dados básicos da NFe."
                dt_retorno.Rows(0)("vf") = False
            End If
        End If

        If dt_retorno.Rows(0)("vf") = True Then
            If Not calcular_impostos_auto(ds_tela, c_tabelacfop) Then
                dt_retorno.Rows(0)("mensagem") = "Erro no cálculo de impostos da NFe."
                dt_retorno.Rows(0)("vf") = False
            End If
        End If


        Dim ds_vendas As New DataSet

        If dt_retorno.Rows(0)("vf") = True Then
            ds_vendas = criar_ds_venda_auto(wn_codigopedido, ds_tela)
            If ds_vendas.Tables.Count = 0 Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível criar tabela de vendas."
                dt_retorno.Rows(0)("vf") = False
            End If
        End If

        Dim n_codpedido As Integer = 0
        If dt_retorno.Rows(0)("vf") = True Then
            Dim l_sucessovenda As Boolean = True
            Dim dt_retorno_venda As New DataTable
            ' The sale is saved against the destination store of the order.
            Dim n_loja As Integer = ds_tela.Tables("mp_pedido").Rows(0)("cod_lojadestino")

            If wc_tipoacesso = "D" Then
                Try
                    dt_retorno_venda = WebServiceLocal.frmMP_NotaSalvar(wn_wregcliente, wn_codigopedido, n_loja, wc_tipofatura, ds_tela, ds_vendas)
                Catch ex As Exception
                    l_sucessovenda = False
                End Try
            Else
                Try
                    Dim wsi_cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wsi_cliente = criar_obj_web(0)
                    dt_retorno_venda = wsi_cliente.frmMP_NotaSalvar(wn_wregcliente, wn_codigopedido, n_loja, wc_tipofatura, ds_tela, ds_vendas)
                Catch ex As Exception
                    l_sucessovenda = False
                End Try
            End If
            ' Any exception from the save is reduced to this fixed message, and its own text is
            ' not kept.
            If Not l_sucessovenda Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível gravar a NFe no Banco de Dados LordaNor."
                dt_retorno.Rows(0)("vf") = False
            End If
            If dt_retorno.Rows(0)("vf") = True Then
                If dt_retorno_venda.Rows(0)("vf") = False Then
                    dt_retorno.Rows(0)("mensagem") = dt_retorno_venda.Rows(0)("mensagem")
                    dt_retorno.Rows(0)("vf") = False
                End If
            End If
            If dt_retorno.Rows(0)("vf") = True Then
                stNFE.codnota = dt_retorno_venda.Rows(0)("codigo")
                dt_retorno.Rows(0)("codigonota") = dt_retorno_venda.Rows(0)("codigo")
                dt_retorno.Rows(0)("numeronota") = dt_retorno_venda.Rows(0)("codigo2")
                ' This writes the note number assigned by the save into nfe_cabec. The emission
                ' parameters below and integrar_nfe_marketplace_auto read it from there.
                ds_tela.Tables("nfe_cabec").Rows(0)("nota") = dt_retorno_venda.Rows(0)("codigo2")
                n_codpedido = dt_retorno_venda.Rows(0)("codigo")
            End If
        End If

        Dim l_entrelojas As Boolean = False
        If ds_tela.Tables.Contains("mp_pedido") AndAlso ds_tela.Tables("mp_pedido").Rows(0)("pedidoentrelojas") = True Then
            l_entrelojas = True
        End If

        'Acessar rotina de emissão de NFE.
        If dt_retorno.Rows(0)("vf") = True Then
            'Montar class e parametro
            If wc_tipofatura = "N" Then
                stNFE.codemissor = ds_tela.Tables("nfe_cabec").Rows(0)("cod_emissor")
                stNFE.codcfop = ds_tela.Tables("nfe_cabec").Rows(0)("cod_cfop")
                'Informações para transportadora
                stNFE.codtransportadora = 0
                stNFE.confirma = False
                stNFE.tipoemissao = "N"
                stNFE.notamarketplace = True
                stNFE.notamarketplaceVE = "V"
                stNFE.codpedidomp = wn_codigopedido
                ' This is cleared before NFeEmitir so that the check after the call can only see
                ' True if it was set during this emission, not by an earlier order.
                stMarketPlace.sucessonfe = False
                stNFE.notamarketplacepuxarbase64 = CBool(ds_tela.Tables("mp_canal").Rows(0)("enviararquivoxml"))
                stMarketPlace.nfe_auto_nota = CStr(ds_tela.Tables("nfe_cabec").Rows(0)("nota"))
                stMarketPlace.nfe_auto_serie = CStr(ds_tela.Tables("nfe_cabec").Rows(0)("serie"))
                stMarketPlace.nfe_auto_natop = ds_tela.Tables("nfe_cabec").Rows(0)("natop")
                stMarketPlace.pedidoentrelojas = l_entrelojas
                stNFE.wl_visualizarINI = False

                ' n_codpedido is the sale code returned by the save, not the marketplace order
                ' code.
                NFeEmitir(n_codpedido, "off")

                'Rotina de vender apos emissão da NFE.
                If ds_tela.Tables("mp_pedido").Rows(0)("operacao") = "V" Then
                    If stMarketPlace.sucessonfe Then
                        If Not l_entrelojas Then
                            ' With bloqueiofatura set, the order moves to status 14 without
                            ' reporting the invoice to the hub.
                            Select Case ds_tela.Tables("mp_canal").Rows(0)("bloqueiofatura")
                                Case True
                                    dt_retorno.Rows(0)("novostatus") = 14
                                    dt_retorno.Rows(0)("vf") = True
                                Case Else
                                    Select Case stMarketPlace.status_apos_emitir_nfe
                                        ' status_apos_emitir_nfe is compared with True here. When
                                        ' it does not match, novostatus stays 0 and vf stays True,
                                        ' so the order keeps its status and the marketplace hub is
                                        ' not informed.
                                        Case l_andamento
                                            'Enviar informação da emissão da NFE.
                                            If integrar_nfe_marketplace_auto(ds_tela) Then
                                                dt_retorno.Rows(0)("novostatus") = 14
                                                dt_retorno.Rows(0)("vf") = True
                                            Else
                                                ' The invoice was issued but the hub report failed.
                                                ' Status 12 records this, and the message is the
                                                ' description of status 12 taken from
                                                ' mp_statuspedido.
                                                dt_retorno.Rows(0)("novostatus") = 12
                                                dt_retorno.Rows(0)("mensagem") = find_dataset(ds_tela.Tables("mp_statuspedido"), "codigo", "descricao", 12)
                                                dt_retorno.Rows(0)("vf") = False
                                            End If
                                        Case Else
                                    End Select
                            End Select
                        Else
                            ' Orders between stores close at status 14 without reporting to the
                            ' hub.
                            dt_retorno.Rows(0)("novostatus") = 14
                            dt_retorno.Rows(0)("vf") = True
                        End If
                    Else
                        ' Status 13 marks a failed emission. The sale saved earlier is not undone
                        ' here.
                        dt_retorno.Rows(0)("novostatus") = 13
                        dt_retorno.Rows(0)("mensagem") = find_dataset(ds_tela.Tables("mp_statuspedido"), "codigo", "descricao", 13)
                        dt_retorno.Rows(0)("vf") = False
                    End If
                Else
                    ' Operations other than V are never reported to the hub, so emission success
                    ' alone moves them to 14.
                    If stMarketPlace.sucessonfe Then
                        dt_retorno.Rows(0)("novostatus") = 14
                        dt_retorno.Rows(0)("vf") = True
                    Else
                        dt_retorno.Rows(0)("novostatus") = 13
                        dt_retorno.Rows(0)("mensagem") = find_dataset(ds_tela.Tables("mp_statuspedido"), "codigo", "descricao", 13)
                        dt_retorno.Rows(0)("vf") = False
                    End If
                End If
            Else
                'Transferência entre lojas todas as notas da operação estão aqui.
                dt_retorno.Rows(0)("novostatus") = 14
                ' Any wc_tipofatura other than N emits no NFe here, and the saved sale alone
                ' closes the order at status 14.
                dt_retorno.Rows(0)("vf") = True
            End If
        End If

        'Troca status do pedido.
        If dt_retorno.Rows(0)("novostatus") <> 0 Then
            'Aqui dentro da rotina de mudança de status deve ser inserido o histórico pertinente.
            mp_auto_troca_status_pedido(wn_codigopedido, ds_tela.Tables("mp_pedido").Rows(0)("cod_status"), dt_retorno.Rows(0)("novostatus"), "PROCESSO AUTOMÁTICO")
        Else
            ' With novostatus 0 the order keeps its status. A history entry with the unchanged
            ' status is written only when there is a message to record.
            If ds_tela.Tables.Contains("mp_pedido") AndAlso dt_retorno.Rows(0)("mensagem") <> "" Then
                mp_auto_troca_status_pedido(wn_codigopedido, ds_tela.Tables("mp_pedido").Rows(0)("cod_status"), ds_tela.Tables("mp_pedido").Rows(0)("cod_status"), dt_retorno.Rows(0)("mensagem"))
            End If
        End If

        Return dt_retorno

    End Function


    ''' <summary>
    ''' Reports the issued NFe to the marketplace hub and returns True only for HTTP 200 or 201.
    ''' </summary>
    Public Function integrar_nfe_marketplace_auto(ByVal dsNota As DataSet) As Boolean

        'Buscar do pedido pesquisado as informações necessárias:

        Dim c_codpedidoplugg As String = CStr(dsNota.Tables("mp_pedido").Rows(0)("idplugg"))
        Dim c_chaveacesso As String = stNFE.chaveacesso
        Dim c_ftphost As String = CStr(dsNota.Tables("mp_parametros").Rows(0)("ftp_host"))
        ' The public XML link is built from the NFe access key and the configured host.
        Dim c_linkxml As String = montar_link_publico_xml(stNFE.chaveacesso, c_ftphost)

        'Linkxml:: criar baseado no path do servidor e na chave de acesso da NFE.
        Dim c_numnota As String
        Dim c_serie As String
        Dim d_data As Date
        Dim c_cfop As String
        Dim l_ok As Boolean = False

        c_numnota = dsNota.Tables("nfe_cabec").Rows(0)("nota")
        c_serie = dsNota.Tables("nfe_cabec").Rows(0)("serie")
        d_data = dsNota.Tables("nfe_cabec").Rows(0)("dtemissao")
        c_cfop = dsNota.Tables("nfe_cabec").Rows(0)("cod_cfop")

        ' The hub receives the statusplugg code mapped to status 14, the status the order takes
        ' when this report succeeds.
        Dim c_statusenvio As String = LordaNor.Rotinas.find_dataset(dsNota.Tables("mp_statuspedido"), "codigo", "statusplugg", 14)
        'Enviar 
        Try
            If rotinas_plugg.informar_nfe_plugg(c_codpedidoplugg, c_chaveacesso, c_linkxml, c_numnota, c_serie, d_data, c_cfop, c_statusenvio) Then
                ' informar_nfe_plugg returning True is not enough. Only 200 or 201 left in
                ' stMarketPlace.StatusCode counts as success, and any exception counts as failure.
                Select Case stMarketPlace.StatusCode
                    Case 200, 201
                        l_ok = True
                    Case 400
                        l_ok = False
                    Case Else
                        l_ok = False
                End Select
            Else
                l_ok = False
            End If
        Catch ex As Exception
            l_ok = False
        End Try

        Return l_ok
    End Function


    ''' <summary>
    ''' Checks the seller and picks the CFOP table for the note. It returns vf, a message and the
    ''' table name in tabelacfop.
    ''' </summary>
    Public Function MP_AutoConsistenciasIniciaisNota(ByVal dsNota As DataSet) As DataTable
        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("vf", GetType(Boolean))
        dt_retorno.Columns.Add("mensagem", GetType(String))
        dt_retorno.Columns.Add("tabelacfop", GetType(String))
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0)("vf") = True
        dt_retorno.Rows(0)("mensagem") = ""
        dt_retorno.Rows(0)("tabelacfop") = ""

        ' Without a seller for the channel the check stops at once and no CFOP table is chosen.
        If dsNota.Tables("vendedor").Rows.Count = 0 Then
            dt_retorno.Rows(0)("vf") = False
            dt_retorno.Rows(0)("mensagem") = "Não foi configurado o vendedor para este canal de vendas. Faça a configuração para o canal: " & dsNota.Tables("mp_canal").Rows(0)("descricao") & "."
            dt_retorno.Rows(0)("tabelacfop") = ""
            Return dt_retorno
        End If

        'Identificar qual será a tabela de CFOP a ser carregada conforme relação de emissão para emitente em questão.
        If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
            If dsNota.Tables("mp_parametros").Rows(0)("cfopdentro") = dsNota.Tables("mp_parametros").Rows(0)("cfopdentrost") Then
                dt_retorno.Rows(0)("vf") = True
                dt_retorno.Rows(0)("mensagem") = ""
                dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopdentro"
            End If
        Else
            If dsNota.Tables("mp_parametros").Rows(0)("cfopfora") = dsNota.Tables("mp_parametros").Rows(0)("cfopforast") Then
                dt_retorno.Rows(0)("vf") = True
                dt_retorno.Rows(0)("mensagem") = ""
                dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopfora"
            End If
        End If

        'Se a tabela ainda não foi determinada, fazer a critica dos itens de entrada (uma única entrada é permitida.)
        If dt_retorno.Rows(0)("vf") = True And dt_retorno.Rows(0)("tabelacfop") = "" Then
            Dim i As Integer
            Dim n_regime1 As Integer = 0
            Dim n_regimeout As Integer = 0

            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                With dsNota.Tables("mp_pedidoitem").Rows(i)
                    If .Item("cod_regimeentrada") = 1 Then
                        n_regime1 = n_regime1 + 1
                    Else
                        n_regimeout = n_regimeout + 1
                    End If
                End With
            Next
            If n_regime1 <> 0 And n_regimeout <> 0 Then
                dt_retorno.Rows(0)("vf") = False
                dt_retorno.Rows(0)("mensagem") = "Existem produtos com regimes de entrada diferentes para esse pedido. NF-e deve ser feita na rotina externa."
                dt_retorno.Rows(0)("tabelacfop") = ""
            Else
                dt_retorno.Rows(0)("vf") = True
                dt_retorno.Rows(0)("mensagem") = ""
                'Identificar qual será a tabela de CFOP a ser carregada conforme relação de emissão para emitente em questão.
                If n_regime1 <> 0 Then 'Regime 1
                    If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
                        dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopdentro"
                    Else
                        dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopfora"
                    End If
                Else
                    If dsNota.Tables("loja").Rows(0)("estado") = dsNota.Tables("mp_pedido").Rows(0)("festado") Then
                        dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopdentrost"
                    Else
                        dt_retorno.Rows(0)("tabelacfop") = "nfe_cfopforast"
                    End If
                End If
            End If
        End If

        Return dt_retorno
    End Function

    ''' <summary>
    ''' Saves a fulfillment order as a sale and closes it, with no NFe emitted in this routine.
    ''' </summary>
    Public Function MP_AutoProcessoFulfillment(ByVal wn_codigopedido As Integer) As Boolean

        'Rotina executada automaticamente pelo servidor de foma a value pedidos
        'Esta rotina executa as tratativas e emite as notas do marketplace conforme param. da loja.

        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("vf", GetType(Boolean))
        dt_retorno.Columns.Add("mensagem", GetType(String))
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0)("vf") = False
        dt_retorno.Rows(0)("mensagem") = ""

        Dim ds_tela As New DataSet

        Try
            'Carregar o mp_pedido e seus itens e principais tabelas e consistis relacionados.
            If wc_tipoacesso = "D" Then
                ds_tela = WebServiceLocal.frmMP_CarregarEmissaoFulfillment(wn_wregcliente, wn_codigopedido)
            Else
                Dim wsi_cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsi_cliente = criar_obj_web(0)
                ds_tela = wsi_cliente.frmMP_CarregarEmissaoFulfillment(wn_wregcliente, wn_codigopedido)
            End If
            If ds_tela.Tables.Count = 0 Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível carregar tabelas iniciais para emissão NFe."
                dt_retorno.Rows(0)("vf") = False
            Else
                dt_retorno.Rows(0)("vf") = True
            End If
        Catch ex As Exception
            dt_retorno.Rows(0)("mensagem") = ex.Message
            dt_retorno.Rows(0)("vf") = False
        End Try

        Dim ds_vendas As New DataSet

        If dt_retorno.Rows(0)("vf") = True Then
            ds_vendas = criar_ds_venda_auto(wn_codigopedido, ds_tela)
            If ds_vendas.Tables.Count = 0 Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível criar tabela de vendas."
                dt_retorno.Rows(0)("vf") = False
            End If
        End If

        If dt_retorno.Rows(0)("vf") = True Then
            Dim l_sucessovenda As Boolean = True
            Dim dt_retorno_venda As New DataTable
            ' The sale is saved against the fulfillment account of the order, not a store.
            Dim n_fulfillment As Integer = ds_tela.Tables("mp_pedido").Rows(0)("cod_contafull")

            If wc_tipoacesso = "D" Then
                Try
                    dt_retorno_venda = WebServiceLocal.frmMP_VendaFulFillmentSalvar(wn_wregcliente, wn_codigopedido, n_fulfillment, ds_vendas)
                Catch ex As Exception
                    l_sucessovenda = False
                End Try
            Else
                Try
                    Dim wsi_cliente As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    wsi_cliente = criar_obj_web(0)
                    dt_retorno_venda = wsi_cliente.frmMP_VendaFulFillmentSalvar(wn_wregcliente, wn_codigopedido, n_fulfillment, ds_vendas)
                Catch ex As Exception
                    l_sucessovenda = False
                End Try
            End If
            If Not l_sucessovenda Then
                dt_retorno.Rows(0)("mensagem") = "Não foi possível gravar a NFe no Banco de Dados LordaNor."
                dt_retorno.Rows(0)("vf") = False
            End If
            If dt_retorno.Rows(0)("vf") = True Then
                If dt_retorno_venda.Rows(0)("vf") = False Then
                    dt_retorno.Rows(0)("mensagem") = dt_retorno_venda.Rows(0)("mensagem")
                    dt_retorno.Rows(0)("vf") = False
                End If
            End If
        End If

        'Após salvar os dados da nota, o processo é finalizado neste momento.

        'Troca status do pedido.
        If dt_retorno.Rows(0)("vf") = True Then
            'Aqui dentro da rotina de mudança de status deve ser inserido o historico pertinente.
            mp_auto_troca_status_pedido(wn_codigopedido, ds_tela.Tables("mp_pedido").Rows(0)("cod_status"), 19, "PROCESSO AUTOMÁTICO FULFILLMENT")
        End If

        ' Only the flag is returned, and the failure message is dropped.
        Return dt_retorno.Rows(0)("vf")

    End Function

End Module
