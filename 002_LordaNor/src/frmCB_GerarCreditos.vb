''' <summary>
''' Generates cashback credits for customers from their sales in a date range and notifies each
''' chosen customer by SMS or WhatsApp. On load, the parameter, message, return-code, store and
''' WhatsApp tables are fetched into dsTabelas, and then the current month's sent count gives the
''' remaining normal and extra credits. The search button fills dsConsulta with clientes, vendas and
''' financeiro tables, which calcular_valor_cbvenda turns into per-customer cashback amounts.
''' Sending registers each checked customer's cashback on the server, builds and sends the message,
''' and deletes the registration again when the send does not return "000". Each server call goes to
''' WebServiceLocal when wc_tipoacesso is "D" and to a SOAP client otherwise.
''' </summary>
Public Class frmCB_GerarCreditos
    ''' <summary>
    ''' Reference tables loaded once by carregar_dataset; cb_parametros is always read from its
    ''' first row, so every later step assumes that row exists.
    ''' </summary>
    Dim dsTabelas As New DataSet
    ''' <summary>
    ''' Result of the last search: clientes, vendas and financeiro tables. It has no tables until a
    ''' search succeeds, which is how the send and mark actions detect that nothing was searched.
    ''' </summary>
    Dim dsConsulta As New DataSet
    ''' <summary>
    ''' Set by gravar_cash_back from the server's reply and read right after by the message builder,
    ''' so registration must come before message text for each customer.
    ''' </summary>
    Dim wd_validaderetornadaservidor As Date
    Dim wd_emissaoretornadaservidor As Date
    ''' <summary>
    ''' Normal credits left this month; never negative after carregar_qtd_sms.
    ''' </summary>
    Dim wn_creditos As Integer
    ''' <summary>
    ''' Extra credits usable beyond the normal ones, each batch needing approval in a separate
    ''' dialog.
    ''' </summary>
    Dim wn_creditosextras As Integer
    Dim tbQtdSMS As New DataTable
    Private Sub frmCB_GerarCreditos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both dates default to yesterday, giving a one-day search range.
        dtInicio.DateTime = Today.AddDays(-1)
        dtFinal.DateTime = Today.AddDays(-1)
        lblLimite.Text = ""
        lblLimiteMaximo.Text = ""
        wn_creditos = 0
        wn_creditosextras = 0
        ' Parameters must be loaded before the quota, because carregar_qtd_sms reads limits from
        ' cb_parametros. Either failure closes the form.
        If Not carregar_dataset() Then
            Dispose()
            Exit Sub
        End If
        If Not carregar_qtd_sms() Then
            Dispose()
            Exit Sub
        End If
        RotinasWeb.cb_mudar_status_vencido()
    End Sub
    Public Function carregar_dataset() As Boolean
        Dim wobjdataset As New dsApoio.TabelasSelectDataTable

        ' Queues the table requests that the server answers in one call; each result table takes
        ' the name given here, which the code below relies on.
        inserir_pedido_select(wobjdataset, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wobjdataset, "cb_tipomensagem", "cb_tipomensagem", "*", "msginicial", 1, "cod_tipo", 1, "codigo", "", "")
        inserir_pedido_select(wobjdataset, "cb_retornosms", "cb_retornosms", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wobjdataset, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wobjdataset, "cb_wa", "cb_wa", "*", "", 0, "", 0, "codigo", "", "")
        ' Clears any earlier tables so a failed call cannot leave stale data behind.
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, wobjdataset)
            Else
                Dim wp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp = criar_obj_web(0)
                dsTabelas = wp.carrega_lista_tabelas(wn_wregcliente, wobjdataset)
            End If
            fechar_aguardando()
            ' An empty DataSet from the server counts as failure.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_dataset = False
                Exit Function
            End If

            ' Channel 1 is SMS and needs both an account user and password; any other value is
            ' treated as WhatsApp and needs at least one sender phone in cb_wa.
            If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 1 Then
                If dsTabelas.Tables("cb_parametros").Rows(0)("usuario") = "" Or dsTabelas.Tables("cb_parametros").Rows(0)("senha") = "" Then
                    mensagem("Atenção!", "Conta para envio de SMS não configurada.")
                    carregar_dataset = False
                    Exit Function
                Else
                    navEnviarSMS.Caption = "Enviar SMS"
                End If
            Else
                navEnviarSMS.Caption = "Enviar Whatsapp"
                If dsTabelas.Tables("cb_wa").Rows.Count = 0 Then
                    mensagem("Atenção!", "Não existe telefone configurado para envio de Whatsapp.")
                    carregar_dataset = False
                    Exit Function
                End If
            End If
            ' Filtering by channel must happen before the empty check, so that messages that exist
            ' only for the other channel still count as missing.
            apagar_mensagem_canaldiferente()
            If dsTabelas.Tables("cb_tipomensagem").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existe mensagem para início de contato com o cliente cadastrada.")
                carregar_dataset = False
                Exit Function
            End If

            CbretornosmsBindingSource.DataSource = dsTabelas.Tables("cb_retornosms")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            CbwaBindingSource.DataSource = dsTabelas.Tables("cb_wa")
            ' Starts on option 2 with the store picker disabled; only option 1 enables it (see
            ' optLoja_SelectedIndexChanged).
            optLoja.EditValue = 2
            cmbLoja.Enabled = False
            carregar_dataset = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_dataset = False
        End Try
    End Function
    Public Function apagar_mensagem_canaldiferente() As Boolean
        Dim i As Integer
        ' Messages whose canalenvio differs from this channel are removed so the text picker
        ' offers only usable texts.
        Dim wn_canalpadrao As Integer = dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao")

        ' Walks backwards so rows removed at once by Delete do not shift the rows not yet visited;
        ' AcceptChanges then drops every row still marked deleted.
        For i = dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1 To 0 Step -1
            With dsTabelas.Tables("cb_tipomensagem").Rows(i)
                If .Item("canalenvio") <> wn_canalpadrao Then
                    .Delete()
                End If
            End With
        Next
        dsTabelas.Tables("cb_tipomensagem").AcceptChanges()
        Return True
    End Function
    Public Function carregar_qtd_sms() As Boolean
        ' The table is replaced by the server result below; clearing first keeps no old count if
        ' the call throws.
        tbQtdSMS.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbQtdSMS = WebServiceLocal.CB_QtdSMSEnviadoMesCorrente(wn_wregcliente)
            Else
                Dim wp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp = criar_obj_web(0)
                tbQtdSMS = wp.CB_QtdSMSEnviadoMesCorrente(wn_wregcliente)
            End If
            fechar_aguardando()
            If tb_Vazia(tbQtdSMS) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                carregar_qtd_sms = False
                Exit Function
            End If
            ' Normal credits are limit minus sent; once the normal limit is exceeded the excess
            ' comes out of the extra range. Example: limite 1000, limitemaximo 1200, qtde 950
            ' gives 50 normal and 200 extra; qtde 1050 gives 0 normal and 150 extra.
            wn_creditos = dsTabelas.Tables("cb_parametros").Rows(0)("limite") - tbQtdSMS.Rows(0)("qtde")
            If wn_creditos < 0 Then
                wn_creditos = 0
                wn_creditosextras = dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - tbQtdSMS.Rows(0)("qtde")
            Else
                wn_creditosextras = dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - dsTabelas.Tables("cb_parametros").Rows(0)("limite")
            End If

            lblLimite.Text = Format(wn_creditos, "n0")
            lblLimiteMaximo.Text = Format(wn_creditosextras, "n0")
            carregar_qtd_sms = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            carregar_qtd_sms = False
        End Try
    End Function
    Private Sub cmdHoje_Click_1(sender As Object, e As EventArgs) Handles cmdHoje.Click
        ' Seeds the shared date structure with the current range; the picked dates are copied back
        ' only if the dialog sets confirma.
        stPegaData.inicio = dtInicio.DateTime
        stPegaData.final = dtFinal.DateTime
        stPegaData.confirma = False
        ' Disposing the default form instance first makes ShowDialog open a newly created one.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma Then
            dtInicio.DateTime = stPegaData.inicio
            dtFinal.DateTime = stPegaData.final
        End If
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        dsConsulta.Tables.Clear()

        ' A zero vlvendamin leaves the minimum sale value at 0.
        Dim wn_valorminvenda As Single = 0
        If dsTabelas.Tables("cb_parametros").Rows(0)("vlvendamin") <> 0 Then
            wn_valorminvenda = dsTabelas.Tables("cb_parametros").Rows(0)("vlvendamin")
        End If
        ' Store filter sent to the server as a one-column table of store codes.
        Dim wglojas As New DataTable
        wglojas.TableName = "lojas"
        wglojas.Columns.Add("codigo", GetType(Int32))
        If optLoja.EditValue = 1 Then
            If cmbLoja.Properties.Items.GetCheckedValues.Count = 0 Then
                mensagem("Atenção!", "Selecione pelo menos uma loja.")
                cmbLoja.Focus()
                Exit Sub
            End If
            ' When every store is checked no codes are added, so the server gets the same empty
            ' table as with the other store option.
            If Not (cmbLoja.Properties.Items.GetCheckedValues.Count = cmbLoja.Properties.Items.Count) Then
                For i As Integer = 0 To cmbLoja.Properties.Items.GetCheckedValues.Count - 1
                    With cmbLoja.Properties.Items.GetCheckedValues.Item(i)
                        wglojas.Rows.Add()
                        wglojas.Rows(i)("codigo") = CInt(.ToString)
                    End With
                Next
            End If
        End If

        ' Both flags come straight from cb_parametros and are passed through unchanged to the
        ' query.
        Dim wc_considerarvendadesconto As String = dsTabelas.Tables("cb_parametros").Rows(0)("considerarvendadesconto")
        Dim wl_considerarvendafuncionario As Boolean = dsTabelas.Tables("cb_parametros").Rows(0)("permitirparafuncionario")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsConsulta = WebServiceLocal.CB_SelectGerarCredito(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime, wn_valorminvenda, wglojas, wc_considerarvendadesconto, wl_considerarvendafuncionario)
            Else
                Dim wp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp = criar_obj_web(0)
                dsConsulta = wp.CB_SelectGerarCredito(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime, wn_valorminvenda, wglojas, wc_considerarvendadesconto, wl_considerarvendafuncionario)
            End If
            If dsConsulta.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
            ' Amounts are calculated before the grid is bound, so the grid shows only customers
            ' that pass the minimum cashback.
            calcular_valor_cbvenda()
            fechar_aguardando()
            GerarcreditoBindingSource.DataSource = dsConsulta.Tables("clientes")
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Computes cashback in three passes: per sale from the financeiro rows, per customer from that
    ''' customer's sales, then drops customers below the minimum.
    ''' </summary>
    Public Function calcular_valor_cbvenda() As Boolean
        Dim i, w, wn_codigoloja As Integer
        Dim wn_valorcashback As Single = 0

        For i = 0 To dsConsulta.Tables("vendas").Rows.Count - 1
            With dsConsulta.Tables("vendas").Rows(i)
                ' A sale's amount is the sum over its financeiro rows of valor times cashback
                ' percent; example: rows of 200 at 5% and 100 at 2% give 10 + 2 = 12.
                wn_valorcashback = 0
                For w = 0 To dsConsulta.Tables("financeiro").Rows.Count - 1
                    If .Item("codigo") = dsConsulta.Tables("financeiro").Rows(w).Item("cod_origem") Then
                        wn_valorcashback = wn_valorcashback + ((dsConsulta.Tables("financeiro").Rows(w).Item("valor") * dsConsulta.Tables("financeiro").Rows(w).Item("cashback")) / 100)
                    End If
                Next
                ' A zero total leaves the sale's valorcashback as the server sent it.
                If wn_valorcashback <> 0 Then
                    .Item("valorcashback") = Math.Round(wn_valorcashback, 2)
                End If
            End With
        Next
        For i = 0 To dsConsulta.Tables("clientes").Rows.Count - 1
            With dsConsulta.Tables("clientes").Rows(i)
                ' Each customer's total is the sum of their sales' valorcashback; cod_lojacb takes
                ' the store of the last matching sale in vendas order.
                wn_valorcashback = 0
                For w = 0 To dsConsulta.Tables("vendas").Rows.Count - 1
                    If .Item("codcliente") = dsConsulta.Tables("vendas").Rows(w).Item("codcliente") Then
                        wn_valorcashback = wn_valorcashback + dsConsulta.Tables("vendas").Rows(w).Item("valorcashback")
                        wn_codigoloja = dsConsulta.Tables("vendas").Rows(w).Item("cod_loja")
                    End If
                Next
                .Item("cod_lojacb") = wn_codigoloja
                If wn_valorcashback <> 0 Then
                    ' arredondar 1 rounds to one decimal, 2 to a whole number and 3 to two
                    ' decimals, using Math.Round's default round-half-to-even; any other value
                    ' leaves valorcashback as it came from the server.
                    Select Case dsTabelas.Tables("cb_parametros").Rows(0).Item("arredondar")
                        Case 1
                            .Item("valorcashback") = Math.Round(wn_valorcashback, 1)
                        Case 2
                            .Item("valorcashback") = Math.Round(wn_valorcashback, 0)
                        Case 3
                            .Item("valorcashback") = Math.Round(wn_valorcashback, 2)
                    End Select
                End If
            End With
        Next

        ' Customers with no cashback or less than vlcashmin are removed, walking backwards for the
        ' same reason as in apagar_mensagem_canaldiferente.
        Dim wn_vlcashback As Single = dsTabelas.Tables("cb_parametros").Rows(0)("vlcashmin")
        For i = dsConsulta.Tables("clientes").Rows.Count - 1 To 0 Step -1
            With dsConsulta.Tables("clientes").Rows(i)
                If .Item("valorcashback") = 0 Or .Item("valorcashback") < wn_vlcashback Then
                    .Delete()
                End If
            End With
        Next
        dsConsulta.Tables("clientes").AcceptChanges()

        Return True
    End Function
    Private Sub navEnviarSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEnviarSMS.LinkClicked
        Dim i As Integer
        Dim wc_codigoresgate As String

        ' Nothing to send before a search has loaded dsConsulta.
        If dsConsulta.Tables.Count = 0 Then
            Exit Sub
        End If
        ' Commits a pending checkbox edit in the grid so qtd_marcados counts it.
        GridView1.PostEditor()
        Dim wn_qtdmsg As Integer = qtd_marcados()
        If wn_qtdmsg = 0 Then
            mensagem("Atenção!", "Marque os registros para envio de SMS.")
            Exit Sub
        End If
        Dim wl_autorizasms As Boolean
        stSMS.qtdsmsextra = 0
        ' Decides the credit source. Example with 50 normal and 200 extra left: 40 messages need
        ' no approval, 120 need approval for 70 extra, and 300 are refused.
        If wn_qtdmsg <= wn_creditos Then
            wl_autorizasms = False
            stSMS.qtdsmsextra = 0
        ElseIf wn_qtdmsg > wn_creditos + wn_creditosextras Then
            mensagem("Atenção!", "Não existe limite de créditos de SMS para enviar as mensagens.")
            Exit Sub
        Else
            stSMS.qtdsmsextra = wn_qtdmsg - wn_creditos
            wl_autorizasms = True
        End If
        ' The approval dialog reports back through stSMS.confirmasmsextra; leaving it False
        ' cancels the whole send.
        If wl_autorizasms Then
            stSMS.confirmasmsextra = False
            frmCB_AutorizaSMSExtra.ShowDialog()
            If Not stSMS.confirmasmsextra Then
                Exit Sub
            End If

        End If

        Dim wc_mensagem As String
        'Selecionar texto de envio
        If dsTabelas.Tables("cb_tipomensagem").Rows.Count > 1 Then
            stCashBack.confirmatexto = False
            stCashBack.codtipocashcupom = 1
            stCashBack.apenasmsginicial = True
            frmCB_SelecionarTexto.ShowDialog()
            If Not stCashBack.confirmatexto Then
                Exit Sub
            End If
        Else
            With dsTabelas.Tables("cb_tipomensagem").Rows(0)
                stCashBack.codtexto = .Item("codigo")
                stCashBack.descricaotexto = .Item("descricao")
                stCashBack.texto = .Item("texto")
            End With
        End If

        'selecionar telefone para whatsapp
        If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 2 Then
            stSMS.apikey = ""
            stSMS.phonenumber = ""
            frmCB_SelecionarRemeteWA.ShowDialog()
            If stSMS.apikey = "" Then
                Exit Sub
            End If
        End If


        Dim wc_msg As String = "Confirma envio de " & Format(wn_qtdmsg, "n0") & " Mensagens ?"
        If Not confirma("Enviar", wc_msg) Then
            Exit Sub
        End If

        ' The chosen text is a template; each customer's message is filled in separately inside
        ' the loop.
        wc_mensagem = stCashBack.texto

        Dim wn_validade As Integer = dsTabelas.Tables("cb_parametros").Rows(0)("validadedias")
        Dim wc_celtratado As String = ""
        Dim wc_retorno As String = ""
        Dim wn_codtexto As Integer = stCashBack.codtexto
        Dim wn_percentualmin As Single = dsTabelas.Tables("cb_parametros").Rows(0)("percentualmin")
        ' Account credentials go into the shared stSMS structure that the send routine reads.
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0)("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0)("senha")
        Dim w1_enviosmslocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0)("enviosmslocal")

        For i = 0 To dsConsulta.Tables("clientes").Rows.Count - 1
            With dsConsulta.Tables("clientes").Rows(i)
                ' Only checked rows with no earlier result are sent, so running the send again
                ' skips customers already handled.
                If .Item("ok") = True And .Item("retorno") = "" Then
                    wc_codigoresgate = gerar_randomico_cashback()
                    ' A zero cashback code means registration failed; the row is marked "YYY" and
                    ' no message is sent.
                    Dim wan_codigocashback As Integer = gravar_cash_back(.Item("codcliente"), wc_codigoresgate, .Item("fonecelular"), .Item("valorcashback"), 1, wn_codtexto, wn_validade, .Item("cod_lojacb"))
                    If wan_codigocashback = 0 Then
                        .Item("retorno") = "YYY"
                        .Item("mensagem") = "YYY"
                    Else
                        ' Channel 1 sends through the SMS routine; any other channel value sends
                        ' through WhatsApp. The template call differs only in the channel
                        ' argument.
                        If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 1 Then
                            stSMS.mensagem = RotinasWeb.gerar_mensagem_sms_cashback(wc_mensagem, .Item("nome"), wd_validaderetornadaservidor, .Item("valorcashback"), wc_codigoresgate, 1, wn_percentualmin, 1, 0, wd_emissaoretornadaservidor)
                            stSMS.fone = .Item("fonecelular")
                            wc_retorno = RotinasWeb.enviarSMS(w1_enviosmslocal)
                        Else
                            stSMS.mensagem = RotinasWeb.gerar_mensagem_sms_cashback(wc_mensagem, .Item("nome"), wd_validaderetornadaservidor, .Item("valorcashback"), wc_codigoresgate, 1, wn_percentualmin, 2, 0, wd_emissaoretornadaservidor)
                            stSMS.fone = .Item("fonecelular")
                            wc_retorno = WhatsGW.enviarWhatsApp()
                        End If

                        ' Any result starting with "XXX" keeps its full text in errodetalhe and is
                        ' shortened to "XXX" for the retorno and mensagem columns.
                        If Mid(wc_retorno, 1, 3) = "XXX" Then
                            .Item("errodetalhe") = wc_retorno
                            wc_retorno = "XXX"
                        Else
                            .Item("errodetalhe") = ""
                        End If

                        .Item("retorno") = wc_retorno
                        .Item("mensagem") = wc_retorno

                        ' Only "000" keeps the credit; any other result deletes the cashback just
                        ' registered, so no credit exists for an unsent message.
                        If wc_retorno <> "000" Then
                            apagar_cash_back(wan_codigocashback, .Item("codcliente"))
                        End If
                    End If
                End If
            End With
        Next

        ' Reloads the month's count so the credit labels reflect the messages just sent.
        If Not carregar_qtd_sms() Then
            Dispose()
            Exit Sub
        End If

    End Sub
    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' Checks every customer not yet sent.
        marcar_desmarcar(True, 0)
    End Sub
    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        ' Checks up to 100 more customers that are unchecked and not yet sent.
        marcar_desmarcar(True, 100)
    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        ' Unchecks every customer.
        marcar_desmarcar(False, 0)
    End Sub
    ''' <summary>
    ''' With wn_qtd 0 every row is set, except that rows with a retorno are never checked. With
    ''' wn_qtd above 0 only rows whose ok differs are changed, stopping after wn_qtd changes;
    ''' example: wn_qtd 100 over 250 unchecked unsent rows checks the first 100 in table order.
    ''' </summary>
    Public Function marcar_desmarcar(wl_status As Boolean, wn_qtd As Integer) As Boolean

        ' Returns False when there are no search results.
        If dsConsulta.Tables.Count = 0 Then
            Return False
        End If
        Dim i, wn_contador As Integer
        wn_contador = 0
        For i = 0 To dsConsulta.Tables("clientes").Rows.Count - 1
            With dsConsulta.Tables("clientes").Rows(i)

                If wn_qtd = 0 Then
                    If wl_status Then
                        If .Item("retorno") = "" Then
                            .Item("ok") = wl_status
                        End If
                    Else
                        .Item("ok") = wl_status
                    End If
                Else
                    If .Item("ok") <> wl_status Then
                        If wl_status Then
                            If .Item("retorno") = "" Then
                                .Item("ok") = wl_status
                                wn_contador = wn_contador + 1
                            End If
                        Else
                            .Item("ok") = wl_status
                            wn_contador = wn_contador + 1
                        End If
                        If wn_contador >= wn_qtd Then
                            Exit For
                        End If
                    End If
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Counts checked rows; as a side effect it unchecks rows that already have a retorno, so they
    ''' are neither counted nor resent.
    ''' </summary>
    Public Function qtd_marcados() As Integer
        qtd_marcados = 0
        For i As Integer = 0 To dsConsulta.Tables("clientes").Rows.Count - 1
            With dsConsulta.Tables("clientes").Rows(i)
                If .Item("ok") = True And .Item("retorno") <> "" Then
                    .Item("ok") = False
                End If
                If .Item("ok") = True Then
                    qtd_marcados = qtd_marcados + 1
                End If
            End With
        Next
    End Function
    ''' <summary>
    ''' Registers one customer's cashback on the server with the codes of their sales that carry a
    ''' positive cashback. It returns the new cashback code and stores the server's validity and
    ''' issue dates in the form fields, or returns 0 on any failure.
    ''' </summary>
    Public Function gravar_cash_back(wn_codcliente As Integer, wc_codigoresgate As String, wc_celular As String, wn_valor As Single, _
                                     wn_codtipo As Integer, wn_codtipomsg As Integer, wn_diasvalidade As Integer, wn_codlojacb As Integer) As Integer
        Dim wn_codigocashback As Integer = 0
        Dim i As Integer
        Dim wq As New DataTable("listavendas")
        wq.Columns.Add("codigo", GetType(Int32))
        Try

            For i = 0 To dsConsulta.Tables("vendas").Rows.Count - 1
                With dsConsulta.Tables("vendas").Rows(i)
                    If .Item("codcliente") = wn_codcliente And .Item("valorcashback") > 0 Then
                        wq.Rows.Add()
                        wq.Rows(wq.Rows.Count - 1)("codigo") = .Item("codigo")
                    End If
                End With
            Next
            ' Failure while building the sale list returns 0 before any server call.
            wq.AcceptChanges()
        Catch ex As Exception
            Return wn_codigocashback
        End Try

        Dim wl_executa As Boolean = True
        Dim dsBack As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dsBack = WebServiceLocal.CB_RegistrarLordaNor(wn_wregcliente, _
                                                                    wn_codcliente, _
                                                                    wc_codigoresgate, _
                                                                    wc_celular, _
                                                                    wn_valor, _
                                                                    wn_codtipo, _
                                                                    wn_codtipomsg, _
                                                                    1, _
                                                                    wn_diasvalidade, wn_codlojacb, wq)
            Catch ex As Exception
                wl_executa = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim wp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp = criar_obj_web(0)

                dsBack = wp.CB_RegistrarLordaNor(wn_wregcliente, _
                                                                    wn_codcliente, _
                                                                    wc_codigoresgate, _
                                                                    wc_celular, _
                                                                    wn_valor, _
                                                                    wn_codtipo, _
                                                                    wn_codtipomsg, _
                                                                    1, _
                                                           wn_diasvalidade, wn_codlojacb, wq)
            Catch ex As Exception
                wl_executa = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' A thrown call or a reply with vf False also returns 0; only a successful reply updates
        ' the form's date fields.
        If Not wl_executa Then
            Return wn_codigocashback
        End If

        If dsBack.Rows(0)("vf") = False Then
            Return wn_codigocashback
        End If
        wn_codigocashback = dsBack.Rows(0)("codigo")
        wd_validaderetornadaservidor = dsBack.Rows(0)("dtvalidade")
        wd_emissaoretornadaservidor = dsBack.Rows(0)("dtemissao")
        Return wn_codigocashback
    End Function
    ''' <summary>
    ''' Undoes a registration: sends the cashback code with the same sale list that gravar_cash_back
    ''' builds, and returns True only if the server replies with vf True.
    ''' </summary>
    Public Function apagar_cash_back(wn_codigocashback As Integer, wn_codcliente As Integer) As Boolean
        Dim i As Integer
        Dim wq As New DataTable("listavendas")
        wq.Columns.Add("codigo", GetType(Int32))
        Try
            For i = 0 To dsConsulta.Tables("vendas").Rows.Count - 1
                With dsConsulta.Tables("vendas").Rows(i)
                    If .Item("codcliente") = wn_codcliente And .Item("valorcashback") > 0 Then
                        wq.Rows.Add()
                        wq.Rows(wq.Rows.Count - 1)("codigo") = .Item("codigo")
                    End If
                End With
            Next
            wq.AcceptChanges()
        Catch ex As Exception
            Return False
        End Try

        Dim wl_executa As Boolean = True
        Dim dsBack As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                dsBack = WebServiceLocal.CB_ApagarLordaNor(wn_wregcliente, _
                                                                wn_codigocashback, wq)
            Catch ex As Exception
                wl_executa = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()

                Dim wp As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wp = criar_obj_web(0)

                dsBack = wp.CB_ApagarLordaNor(wn_wregcliente, _
                                                                wn_codigocashback, wq)
            Catch ex As Exception
                wl_executa = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_executa Then
            Return False
        End If

        If dsBack.Rows(0)("vf") = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a redemption code from four cryptographic random bytes: the unsigned value mod 98999
    ''' plus 1000 lies in 1000 to 99998, so it fits in five digits; example: 123456 mod 98999 is
    ''' 24457, giving 25457. The check digit from digitos_modulo_11_geral is then appended.
    ''' </summary>
    Public Function gerar_randomico_cashback() As String
        gerar_randomico_cashback = ""
        ' Static keeps one generator for this form instance across calls.
        Static generator As New System.Security.Cryptography.RNGCryptoServiceProvider()
        Dim wb_bytes(3) As Byte
        generator.GetBytes(wb_bytes)
        Dim wn_randomico As Integer = CInt(1000 + (BitConverter.ToUInt32(wb_bytes, 0) Mod 98999UI))
        Dim wc_numeromodulo As String = strzeron(wn_randomico, 5)
        Dim wc_digito As String
        wc_digito = digitos_modulo_11_geral(wc_numeromodulo, 5, 1)
        wc_numeromodulo = wc_numeromodulo + wc_digito
        gerar_randomico_cashback = wc_numeromodulo
    End Function
    ''' <summary>
    ''' Returns a number from 1 to 9999, since Random.Next excludes its upper bound; the Static
    ''' generator is created once and reused.
    ''' </summary>
    Public Function GetRandom() As Integer
        Static generator As System.Random = New System.Random()
        Return generator.Next(1, 10000)
    End Function

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        ' Option 1 is the only one that lets the user pick stores; the search rejects it when none
        ' are checked.
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form; the Load step uses the same call to close it on failure.
        Dispose()
    End Sub
End Class
