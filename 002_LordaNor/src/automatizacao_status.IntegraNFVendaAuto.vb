' Automates marketplace order steps: cancelling fulfillment orders, sending an order's NF-e data
' to the marketplace and updating the order status, texting a tracking code for inter-store
' orders, and turning an order into a sale dataset with its discount spread across items. Every
' remote read or write goes to the local WebServiceLocal object when wc_tipoacesso is "D", and
' otherwise to a SOAP client built by criar_obj_web(0). The methods depend on module-level state
' that callers must set first: wn_wregcliente, stUsuario, stMarketPlace (filled by
' informar_nfe_plugg) and stSMS. criar_ds_venda_auto relies on
' retorna_desconto_unitario_proporcional and then corrects its rounding.
Option Explicit On

Imports Newtonsoft.Json
Imports System.Security.Cryptography.X509Certificates
Imports Google.Apis.Drive.v3.Data
Imports DevExpress.XtraPrinting.BarCode
Imports Newtonsoft.Json.Linq

Partial Module automatizacao_status
    ''' <summary>
    ''' Sends the orders in tbPedidos to the fulfillment cancellation service and returns a one-row
    ''' table "retorno" with vf (success) and mensagem. It reports failure when the call throws,
    ''' when the service's first row has vf False (its mensagem is copied), or when anything else
    ''' throws (Err.Description is used).
    ''' </summary>
    Public Function MP_AutoCancelamentoFulfillment(tbPedidos As DataTable) As DataTable
        ' The result starts as success with an empty message and is only ever switched to failure.
        Dim red As New DataTable("retorno")
        red.Columns.Add("vf", GetType(Boolean))
        red.Columns.Add("mensagem", GetType(String))
        red.Rows.Add()
        red.Rows(0)("vf") = True
        red.Rows(0)("mensagem") = ""

        ' Becomes False only when the service call itself throws, so a failed call and a
        ' service-side rejection give different messages.
        Dim gravou As Boolean = True
        Dim ds As New DataTable

        ' The caller's table is renamed in place and keeps the name "cancelados" after this
        ' returns.
        tbPedidos.TableName = "cancelados"
        ' Paired with fechar_aguardando below; the outer Catch handles every exception, so the
        ' indicator is always closed.
        exibir_aguardando()
        Try
            If wc_tipoacesso = "D" Then
                Try
                    ds = WebServiceLocal.frmMP_VendaFulFillmentCancelamento(wn_wregcliente, stUsuario.codigo, tbPedidos)
                Catch ex As Exception
                    gravou = False
                End Try
            Else
                Try
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ' The client actually used is the one returned by criar_obj_web(0).
                    ws = criar_obj_web(0)
                    ds = ws.frmMP_VendaFulFillmentCancelamento(wn_wregcliente, stUsuario.codigo, tbPedidos)
                Catch ex As Exception
                    gravou = False
                End Try
            End If

            If gravou = False Then
                red.Rows(0)("mensagem") = "Não foi possível gravar a NFe no Banco de Dados LordaNor."
                red.Rows(0)("vf") = False
            End If
            ' The service result is read only when the call succeeded. If the call threw, ds is
            ' still an empty table; if the service returns no rows, Rows(0) throws and the outer
            ' Catch turns it into a failure.
            If red.Rows(0)("vf") = True Then
                If ds.Rows(0)("vf") = False Then
                    red.Rows(0)("mensagem") = ds.Rows(0)("mensagem")
                    red.Rows(0)("vf") = False
                End If
            End If
        Catch ex As Exception
            red.Rows(0)("vf") = False
            red.Rows(0)("mensagem") = Err.Description
        End Try

        fechar_aguardando()

        Return red
    End Function
    ''' <summary>
    ''' Loads the order, its NF-e header, its channel and the parameters, then sends the invoice
    ''' data to the marketplace unless the channel blocks invoicing. The order's status is always
    ''' written back through mp_auto_troca_status_pedido once the invoice is found. It returns False
    ''' only when the query fails, returns no tables, or finds no NF-e.
    ''' </summary>
    Public Function MP_Auto_IntegraNF(wn_codpedido As Integer) As Boolean
        Dim ret As Boolean = False
        Dim wc_ret As String = ""
        Dim ds As New DataSet
        Dim tb1 As New DataTable("tabelas")
        Dim tb2 As New DataTable("campos")
        Dim tb4 As New DataTable("join")
        Dim tb5 As New DataTable("where")
        Dim tb6 As New DataTable("order")
        Dim tb7 As New DataTable("group")
        ' The six tables describe a SELECT (tables, fields, joins, where, order, group) that
        ' select_tabelas_padrao runs. Each table added here is expected to come back as a
        ' DataTable of the same name.
        tabelas_SELECT_criar(tb1, tb2, tb4, tb5, tb6, tb7)
        tabelas_SELECT_inserirtabela(tb1, "mp_pedido", "mp_pedido", 0)
        tabelas_SELECT_inserircampos(tb2, "mp_pedido", "cod_canal")
        tabelas_SELECT_inserircampos(tb2, "mp_pedido", "cod_status")
        tabelas_SELECT_inserircampos(tb2, "mp_pedido", "idplugg")
        ' Both this filter and the nfe_cabec filter use the order code, so at most the rows for
        ' this order are expected; only row 0 of each is read below.
        tabelas_SELECT_inserirwhere(tb5, "mp_pedido", "mp_pedido.codigo", "Int", wn_codpedido, Today, "", 0, False, "=")
        tabelas_SELECT_inserirtabela(tb1, "mp_statuspedido", "mp_statuspedido", 0)
        tabelas_SELECT_inserircampos(tb2, "mp_statuspedido", "*")
        tabelas_SELECT_inserirorder(tb6, "mp_statuspedido", "descricao")
        tabelas_SELECT_inserirtabela(tb1, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "chaveacesso")
        ' An empty linkxml column is selected so the result row has a slot for the public XML link
        ' written further down.
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "cast('' as varchar) as linkxml")
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "nota")
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "serie")
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "dtemissao")
        tabelas_SELECT_inserircampos(tb2, "nfe_cabec", "cod_cfop")
        tabelas_SELECT_inserirwhere(tb5, "nfe_cabec", "cod_pedidomp", "Int", wn_codpedido, Today, "", 0, False, "=")
        tabelas_SELECT_inserirtabela(tb1, "mp_canal", "mp_canal", 0)
        tabelas_SELECT_inserircampos(tb2, "mp_canal", "codigo")
        tabelas_SELECT_inserircampos(tb2, "mp_canal", "bloqueiofatura")
        tabelas_SELECT_inserircampos(tb2, "mp_canal", "enviararquivoxml")
        tabelas_SELECT_inserirtabela(tb1, "mp_parametros", "mp_parametros", 0)
        ' mp_parametros has no filter; only its first row's ftp_host is used.
        tabelas_SELECT_inserircampos(tb2, "mp_parametros", "ftp_host")

        Dim we_msg As String = ""
        Try
            If wc_tipoacesso = "D" Then
                ' The where table is passed before the join table here, which is a different order
                ' from how they were created.
                ds = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tb1, tb2, tb5, tb4, tb6, tb7)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                ds = ws.select_tabelas_padrao(wn_wregcliente, tb1, tb2, tb5, tb4, tb6, tb7)
            End If
            ret = True
        Catch ex As Exception
            ret = False
            we_msg = Err.Description
        End Try
        If ret = True Then
            If ds.Tables.Count = 0 Then
                ret = False
            End If
        End If
        If ret = True Then
            ' With no NF-e, the current status is passed as both the old and the new status, so
            ' only the message is recorded against the order.
            If ds.Tables("nfe_cabec").Rows.Count = 0 Then
                we_msg = "Não foi encontrada NF-e para este pedido."
                ret = False
                mp_auto_troca_status_pedido(wn_codpedido, ds.Tables("mp_pedido").Rows(0)("cod_status"), ds.Tables("mp_pedido").Rows(0)("cod_status"), we_msg)
            End If
        End If
        If ret = True Then
            ' The channel's bloqueiofatura flag decides whether the invoice is sent to the
            ' marketplace or the order simply moves on.
            Dim wn_bloqueiofatura As Boolean = find_dataset_boolean(ds.Tables("mp_canal"), "codigo", "bloqueiofatura", ds.Tables("mp_pedido").Rows(0)("cod_canal"))
            If wn_bloqueiofatura = False Then
                Dim wc_ftp As String = ds.Tables("mp_parametros").Rows(0)("ftp_host")
                ' The link is built from the access key and the FTP host, stored in the row, and
                ' then read back into wn_link.
                ds.Tables("nfe_cabec").Rows(0)("linkxml") = montar_link_publico_xml(ds.Tables("nfe_cabec").Rows(0)("chaveacesso"), wc_ftp)

                Dim wn_pedido As String = ds.Tables("mp_pedido").Rows(0)("idplugg")
                Dim wn_chave As String = ds.Tables("nfe_cabec").Rows(0)("chaveacesso")
                Dim wn_link As String = ds.Tables("nfe_cabec").Rows(0)("linkxml")
                Dim wn_notafiscal As String = ds.Tables("nfe_cabec").Rows(0)("nota")
                Dim wn_serie As String = ds.Tables("nfe_cabec").Rows(0)("serie")
                Dim wn_dtemissao As DateTime = ds.Tables("nfe_cabec").Rows(0)("dtemissao")
                Dim wn_cfop As String = ds.Tables("nfe_cabec").Rows(0)("cod_cfop")
                Dim registrou As Boolean = False
                ' Finds the marketplace status text for internal status 14, the status the order
                ' moves to on success.
                Dim statusplugg As String = find_dataset(ds.Tables("mp_statuspedido"), "codigo", "statusplugg", 14)

                Try
                    ' informar_nfe_plugg returning True only means a response came back; success
                    ' is judged from stMarketPlace.StatusCode. For example, a 400 adds Resposta400
                    ' to the message, and any code other than 200 or 201 leaves registrou False.
                    If informar_nfe_plugg(wn_pedido, wn_chave, wn_link, wn_notafiscal, wn_serie, wn_dtemissao, wn_cfop, statusplugg) = True Then
                        Select Case stMarketPlace.StatusCode
                            Case 200, 201
                                registrou = True
                            Case 400
                                we_msg = "Retorno não identificado código " & stMarketPlace.StatusCode & " - " & stMarketPlace.Resposta400
                            Case Else
                                we_msg = "Retorno não identificado código " & stMarketPlace.StatusCode & "."
                        End Select
                    Else
                        we_msg = "Não foi possível fazer a integração da NF-e."
                    End If
                Catch ex As Exception
                    we_msg = Err.Description
                End Try
                ' On success the order moves to status 14. On any failure it keeps its current
                ' status and the failure message is recorded.
                If registrou = True Then
                    mp_auto_troca_status_pedido(wn_codpedido, ds.Tables("mp_pedido").Rows(0)("cod_status"), 14, "PROCESSO AUTOMÁTICO")
                Else
                    mp_auto_troca_status_pedido(wn_codpedido, ds.Tables("mp_pedido").Rows(0)("cod_status"), ds.Tables("mp_pedido").Rows(0)("cod_status"), we_msg)
                End If
            Else
                ' When the channel blocks invoicing, nothing is sent and the order goes straight
                ' to status 14.
                mp_auto_troca_status_pedido(wn_codpedido, ds.Tables("mp_pedido").Rows(0)("cod_status"), 14, "PROCESSO AUTOMÁTICO")
            End If
        End If
        ' ret stays True even when the marketplace rejected the invoice; that outcome shows only
        ' in the recorded status and message.
        Return ret
    End Function
    ''' <summary>
    ''' Texts the tracking code to the customer of an inter-store order. Each guard returns early
    ''' without sending: the order must be inter-store and have a tracking code and a phone; SMS
    ''' must be enabled with a message template; and the second parameter table must have a user and
    ''' a password. It returns True in every case, so callers cannot tell sent, skipped or failed
    ''' apart.
    ''' </summary>
    Public Function MP_EnvioSMS_PedidoEntreLojas(tbParametros As DataTable, tbPedido As DataTable, tbCBParametros As DataTable, wn_linhapedido As Integer) As Boolean
        ' Blank values are treated like DBNull in each guard below, because Trim of an empty or
        ' all-space field gives "".
        If tbPedido.Rows(wn_linhapedido)("pedidoentrelojas") <> True Then
            Return True
        End If
        If IsDBNull(tbPedido.Rows(wn_linhapedido)("codigorastreio")) = True Then
            Return True
        Else
            If Trim(tbPedido.Rows(wn_linhapedido)("codigorastreio")) = "" Then
                Return True
            End If
        End If

        If IsDBNull(tbPedido.Rows(wn_linhapedido)("efone")) = True Then
            Return True
        Else
            If Trim(tbPedido.Rows(wn_linhapedido)("efone")) = "" Then
                Return True
            End If
        End If
        If tbParametros.Rows(0)("enviosmspedidointerno") <> True Then
            Return True
        End If
        If IsDBNull(tbParametros.Rows(0)("msgsmspedidointerno")) = True Then
            Return True
        Else
            If Trim(tbParametros.Rows(0)("msgsmspedidointerno")) = "" Then
                Return True
            End If
        End If
        ' The user and password here only decide whether to send; the credentials used are copied
        ' from other stSMS fields below.
        If IsDBNull(tbCBParametros.Rows(0)("usuario")) = True Then
            Return True
        Else
            If Trim(tbCBParametros.Rows(0)("usuario")) = "" Then
                Return True
            End If
        End If
        If IsDBNull(tbCBParametros.Rows(0)("senha")) = True Then
            Return True
        Else
            If Trim(tbCBParametros.Rows(0)("senha")) = "" Then
                Return True
            End If
        End If

        stSMS.fone = tbPedido.Rows(wn_linhapedido)("efone")

        Dim wn_enviosmslocal As Boolean = tbCBParametros.Rows(0)("enviosmslocal")

        stSMS.senha = stSMS.comtele_senha
        stSMS.usuario = stSMS.comtele_usuario
        ' Whatever enviosmslocal holds, False is what gets passed to enviarSMS.
        wn_enviosmslocal = False

        Dim wc_msg As String = Trim(tbParametros.Rows(0)("msgsmspedidointerno"))
        ' The message is the trimmed template, a space, then the trimmed tracking code.
        wc_msg = wc_msg & " " & Trim(tbPedido.Rows(wn_linhapedido)("codigorastreio"))

        stSMS.mensagem = wc_msg

        Dim wc_ret As String = enviarSMS(wn_enviosmslocal)
        ' The message is registered against the phone only when enviarSMS returns "000".
        If wc_ret = "000" Then
            registrar_mensagem_marketplace(stSMS.fone)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds a sale dataset (header, items, one payment) from the order data in dsNota, which must
    ''' contain mp_parametros, mp_canal, mp_pedido, vendedor and mp_pedidoitem. The order discount
    ''' is spread over the items, and any rounding gap is pushed onto one single-quantity item. On
    ''' any error the dataset comes back with no tables.
    ''' </summary>
    Public Function criar_ds_venda_auto(wn_codigopedido As Integer, dsNota As DataSet) As DataSet
        Dim red As New DataSet
        Try
            criar_tabela("venda_cabec", red)
            criar_tabela("venda_item", red)
            criar_tabela("venda_financeiro", red)

            red.Tables("venda_cabec").Columns.Add("cod_tipo", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("cod_loja", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("cod_usuario", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("cod_vendedor", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("cod_caixa", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("pedido", GetType(Integer))
            red.Tables("venda_cabec").Columns.Add("estacao", GetType(String))
            red.Tables("venda_cabec").Columns.Add("dtvenda", GetType(Date))
            red.Tables("venda_cabec").Columns.Add("hrvenda", GetType(String))
            red.Tables("venda_cabec").Columns.Add("vldesconto", GetType(Single))
            red.Tables("venda_cabec").Columns.Add("vlliquido", GetType(Single))
            red.Tables("venda_cabec").Columns.Add("comissao", GetType(Single))
            red.Tables("venda_cabec").Columns.Add("bccomissao", GetType(Single))
            red.Tables("venda_cabec").Columns.Add("cpfcnpj", GetType(String))

            red.Tables("venda_item").Columns.Add("cod_produto", GetType(Int32))
            red.Tables("venda_item").Columns.Add("cod_operacao", GetType(Int32))
            red.Tables("venda_item").Columns.Add("qtde", GetType(Int32))
            red.Tables("venda_item").Columns.Add("precopadrao", GetType(Single))
            red.Tables("venda_item").Columns.Add("desconto_v", GetType(Single))
            red.Tables("venda_item").Columns.Add("precoliquido", GetType(Single))
            red.Tables("venda_item").Columns.Add("precocusto", GetType(Single))
            red.Tables("venda_item").Columns.Add("cod_modelo", GetType(Int32))

            red.Tables("venda_financeiro").Columns.Add("cod_pagto", GetType(Int32))
            red.Tables("venda_financeiro").Columns.Add("valor", GetType(Single))
            red.Tables("venda_financeiro").Columns.Add("parcelas", GetType(Int32))
            red.Tables("venda_financeiro").Columns.Add("cod_tipo", GetType(Int32))
            red.Tables("venda_financeiro").Columns.Add("data", GetType(Date))
            red.Tables("venda_financeiro").Columns.Add("cod_loja", GetType(Integer))

            ' cod_caixa is never assigned, so the header row leaves it as DBNull.
            red.Tables("venda_cabec").Rows.Add()
            With red.Tables("venda_cabec").Rows(0)
                .Item("cod_tipo") = 1
                .Item("cod_loja") = dsNota.Tables("mp_parametros").Rows(0)("cod_lojavirtual")
                .Item("cod_usuario") = stUsuario.codigo
                .Item("cod_vendedor") = dsNota.Tables("mp_canal").Rows(0)("cod_vendedor")
                .Item("pedido") = wn_codigopedido
                .Item("estacao") = "CX00"
                ' A dataregistrovenda of 1 dates the sale today; any other value uses the order's
                ' purchase date.
                If dsNota.Tables("mp_parametros").Rows(0)("dataregistrovenda") = 1 Then
                    .Item("dtvenda") = Today
                Else
                    .Item("dtvenda") = dsNota.Tables("mp_pedido").Rows(0)("dtcompra")
                End If

                .Item("hrvenda") = "00:00"
                .Item("vldesconto") = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
                ' The net value is subtotal minus discount, rounded to cents. The commission base
                ' and the payment value use the same formula.
                .Item("vlliquido") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                .Item("comissao") = dsNota.Tables("vendedor").Rows(0)("comissao")
                .Item("bccomissao") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                ' The CPF is used when it is not blank; otherwise the CNPJ is used.
                If Trim(dsNota.Tables("mp_pedido").Rows(0)("fcpf")) <> "" Then
                    .Item("cpfcnpj") = dsNota.Tables("mp_pedido").Rows(0)("fcpf")
                Else
                    .Item("cpfcnpj") = dsNota.Tables("mp_pedido").Rows(0)("cnpj")
                End If
            End With

            Dim wn_total As Single = dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal")
            Dim wn_descontototal As Single = dsNota.Tables("mp_pedido").Rows(0)("vldesconto")
            Dim wn_qtdegeral As Integer = 0
            ' Adds up the units across all items, for example 2+1 = 3. The discount routine uses
            ' this total, not the number of item rows, to spot a one-unit order.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                wn_qtdegeral += dsNota.Tables("mp_pedidoitem").Rows(i)("qtd")
            Next
            Dim wn_qtd As Integer = 0
            Dim wn_unitario As Single = 0
            Dim wn_desconto As Single = 0
            ' venda_item starts empty and gains one row per order item, so Rows(i) here is always
            ' the row just added for item i.
            For i = 0 To dsNota.Tables("mp_pedidoitem").Rows.Count - 1
                With dsNota.Tables("mp_pedidoitem").Rows(i)
                    red.Tables("venda_item").Rows.Add()
                    red.Tables("venda_item").Rows(i)("cod_produto") = .Item("cod_produto")
                    red.Tables("venda_item").Rows(i)("cod_operacao") = 1
                    red.Tables("venda_item").Rows(i)("qtde") = .Item("qtd")
                    red.Tables("venda_item").Rows(i)("precopadrao") = .Item("preco")

                    wn_qtd = .Item("qtd")
                    wn_unitario = .Item("preco")

                    ' desconto_v is a per-unit discount, so an item's total discount is qtde times
                    ' desconto_v.
                    wn_desconto = retorna_desconto_unitario_proporcional(wn_qtd, wn_unitario,
                                                                         wn_total, wn_descontototal, wn_qtdegeral)


                    red.Tables("venda_item").Rows(i)("desconto_v") = wn_desconto
                    red.Tables("venda_item").Rows(i)("precoliquido") = Math.Round(wn_unitario - wn_desconto, 2)
                    red.Tables("venda_item").Rows(i)("precocusto") = .Item("precocusto")
                    red.Tables("venda_item").Rows(i)("cod_modelo") = .Item("cod_modelo")
                End With
            Next

            Dim wn_totaldescontogravado As Single = 0
            Dim wn_diferencadesconto As Single = 0
            ' Per-unit rounding can make the item discounts miss the order discount. For example,
            ' a subtotal of 30 and a discount of 10 over three one-unit items of 10 give 3.33
            ' each, 9.99 in total; the 0.01 gap is added to the first item, giving 3.34 and a net
            ' price of 6.66.
            If wn_descontototal <> 0 Then
                'verifica se existe diferença, tem que ver se o desconto foi aplicado em todos os itens
                For i = 0 To red.Tables("venda_item").Rows.Count - 1
                    With red.Tables("venda_item").Rows(i)
                        wn_totaldescontogravado += (.Item("qtde") * .Item("desconto_v"))
                    End With
                Next
                wn_totaldescontogravado = Math.Round(wn_totaldescontogravado, 2)
                If wn_totaldescontogravado <> wn_descontototal Then
                    wn_diferencadesconto = Math.Round(wn_descontototal - wn_totaldescontogravado, 2)
                    For i = 0 To red.Tables("venda_item").Rows.Count - 1
                        With red.Tables("venda_item").Rows(i)
                            ' Only an item with qtde 1 can absorb the gap exactly, since a
                            ' per-unit change on more units would be multiplied. If no item has
                            ' qtde 1, the gap is left as it is.
                            If .Item("qtde") = 1 Then
                                .Item("desconto_v") = Math.Round(.Item("desconto_v") + wn_diferencadesconto, 2)
                                .Item("precoliquido") = Math.Round(.Item("precoliquido") - wn_diferencadesconto, 2)
                                Exit For
                            End If
                        End With
                    Next
                End If
            End If
            ' There is a single payment row: one instalment for the whole net value, using the
            ' configured payment form and dated today.
            red.Tables("venda_financeiro").Rows.Add()
            With red.Tables("venda_financeiro").Rows(0)
                .Item("cod_pagto") = dsNota.Tables("mp_parametros").Rows(0)("cod_formapagto")
                .Item("valor") = Math.Round(dsNota.Tables("mp_pedido").Rows(0)("vlsubtotal") - dsNota.Tables("mp_pedido").Rows(0)("vldesconto"), 2)
                .Item("parcelas") = 1
                .Item("cod_tipo") = 1
                .Item("data") = Today
                .Item("cod_loja") = dsNota.Tables("mp_parametros").Rows(0)("cod_lojavirtual")
            End With
        Catch ex As Exception
            erro_comum(Err.Description)
            ' An empty Tables collection is how callers can detect that the build failed after the
            ' error was reported.
            red.Tables.Clear()
        End Try
        Return red
    End Function
    ''' <summary>
    ''' Returns the per-unit share of an order discount for one item, rounded to cents. The item's
    ''' line total is taken as a percentage of the order total, that percentage of the discount is
    ''' taken, and the result is divided by the quantity. For example, qty 2 at 15 in a 50 order
    ''' with a discount of 5 gives 60%, which is 3, which is 1.5 per unit.
    ''' </summary>
    Public Function retorna_desconto_unitario_proporcional(wn_qtd As Integer, wn_unitario As Single, wn_total As Single,
                                                           wn_descontototal As Single, wn_totalitenspedido As Integer) As Single
        Dim red As Single = 0
        If wn_descontototal = 0 Then
            red = 0
        Else
            ' When the whole order is a single unit, that unit takes the entire discount.
            If wn_totalitenspedido = 1 Then
                red = wn_descontototal
            Else
                Dim wn_totalunitario As Single = wn_qtd * wn_unitario
                ' The arithmetic is in Single, so a zero wn_total with a non-zero discount gives a
                ' non-finite value instead of an exception.
                Dim wn_proporcao As Single = (100 * wn_totalunitario) / wn_total
                wn_proporcao = (wn_descontototal * wn_proporcao) / 100
                wn_proporcao = wn_proporcao / wn_qtd
                red = Math.Round(wn_proporcao, 2)
            End If
        End If

        Return red
    End Function

End Module
