' A manual test panel for the PluggTo order and product integration: each button reads its input
' fields, maps option values to the hub's status strings and calls shared routines that send the
' requests. The results are read afterwards from the shared stMarketPlace state, whose StatusCode
' and autenticacao_ok those calls set, so every check must come right after the call that set it.
' Three form-level tables keep query results between clicks. SimpleButton10 must load tbMP_Modelos
' before SimpleButton9 can send handling times, and carregar_dataset_canal fills tbCanalAux before
' orders are received. Each query is described in small descriptor tables and run either directly
' or through the web service, depending on wc_tipoacesso.
Imports DevExpress.XtraEditors
Imports RestSharp
Public Class frmMP_HomologacaoPluggTo
    ''' <summary>
    ''' Holds the mp_modelo rows (codigo, usarskuantigo, skuantigo, produtomp) loaded by
    ''' SimpleButton10_Click. SimpleButton9_Click loops over it, so it stays empty until that load
    ''' succeeds.
    ''' </summary>
    Dim tbMP_Modelos As New DataTable

    ''' <summary>
    ''' Filled by carregar_dataset with model code, barcode and the five image links for products
    ''' joined to mp_modelo.
    ''' </summary>
    Dim tbApagarFotos As New DataTable
    ''' <summary>
    ''' Channel rows (descricaomp, nometabelasku) from mp_canal, handed to receber_pedidos_pluggto
    ''' when orders are received.
    ''' </summary>
    Dim tbCanalAux As New DataTable
    ''' <summary>
    ''' Resets the form: the first option of both radio groups (pending and shipping_informed), no
    ''' ids, and order number 0, which SimpleButton8 rejects until a real number is entered.
    ''' </summary>
    Private Sub frmMP_HomologacaoPluggTo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        optStatus.EditValue = 1
        optEnvio.EditValue = 1
        spPedido.Value = 0
        txtIDOrder.Text = ""
        txtIDenvio.Text = ""


    End Sub

    ''' <summary>
    ''' Links a hub order id to a LordaNor order number, but only after both fields pass validation
    ''' and the user confirms. An exception from the call goes to erro_comum and skips the success
    ''' message.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        txtIDOrder.Text = Trim(txtIDOrder.Text)
        If txtIDOrder.Text = "" Then
            mensagem("Atenção!", "Informar o id da Order PluggTo.")
            Exit Sub
        End If
        If spPedido.Value = 0 Then
            mensagem("Atenção!", "Informar o número do pedido LordaNor.")
            Exit Sub
        End If
        If Not confirma("Integrar", "Confirma integração do Pedido ?") Then
            Exit Sub
        End If
        Try
            confirmar_integracao_pedido_pluggto(txtIDOrder.Text, spPedido.Value)

            mensagem("Integrão", "Sucesso na integração.")

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Options 1 to 3 send only the status text through alterar_status_order_plugg. Option 4
    ''' (invoiced) goes through informar_nfe_plugg with fixed invoice data. Success is shown only
    ''' when the call returns True and the shared StatusCode is 200 or 201.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim wselect As Boolean
        Dim wc_status As String = ""
        txtIDOrder.Text = Trim(txtIDOrder.Text)
        If txtIDOrder.Text = "" Then
            mensagem("Atenção!", "Informar o id da Order PluggTo.")
            Exit Sub
        End If
        ' Option value 2 maps to "approved", for example. A value outside 1 to 4 leaves wc_status
        ' as the empty string.
        Select Case optStatus.EditValue
            Case 1
                wc_status = "pending"
            Case 2
                wc_status = "approved"
            Case 3
                wc_status = "canceled"
            Case 4
                wc_status = "invoiced"
        End Select
        ' Fixed invoice fields, used only by the invoiced branch. The issue date is always the
        ' current day.
        Dim wc_numero_nota As String = "35220700000000000000550010000044581000662015"
        Dim wc_url_danfe As String = "https://app.invoicy.com.br///DownloadPDF.aspx?<DANFE_TOKEN>"
        Dim wc_serie_nota As String = "4458"
        Dim wc_modelo_nota As String = "1"
        Dim wd_emissao_nota As Date = Today
        Dim wc_cfop As String = "5102"
        Try

            Select Case optStatus.EditValue

                Case 1, 2, 3
                    wselect = alterar_status_order_plugg(txtIDOrder.Text, wc_status)

                ' Case Else also takes any option value not listed above, so such a value sends
                ' invoice data too.
                Case Else
                    wselect = informar_nfe_plugg(txtIDOrder.Text, wc_numero_nota, wc_url_danfe, wc_serie_nota, wc_modelo_nota, wd_emissao_nota, wc_cfop, wc_status)
            End Select


            If wselect Then

                ' This StatusCode comes from the call just made. A True return with another code,
                ' such as 400, ends in the "unknown code" message instead of success.
                Select Case stMarketPlace.StatusCode
                    Case 200, 201

                        mensagem("Status", "Sucesso na atualizaçao de status.")
                    Case Else
                        mensagem("Atenção!", "Retorno não identificado código " & stMarketPlace.StatusCode & ".")
                End Select


            Else
                mensagem("Atenção!", "Não foi possível fazer a integração da NF-e.")
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Sends tracking data for the order. optEnvio 1 to 3 becomes shipping_informed, shipped or
    ''' delivered, and goes out with a fixed tracking code, a fixed carrier link and today's date.
    ''' The outcome is reported with the same 200/201 rule as the status update.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim wselect As Boolean
        Dim wc_status As String = ""


        txtIDOrder.Text = Trim(txtIDOrder.Text)
        If txtIDOrder.Text = "" Then
            mensagem("Atenção!", "Informar o id da Order PluggTo.")
            Exit Sub
        End If

        Select Case optEnvio.EditValue
            Case 1
                wc_status = "shipping_informed"
            Case 2
                wc_status = "shipped"
            Case 3
                wc_status = "delivered"
        End Select

        Try

            ' The status and order id are the only values taken from the form; the other three
            ' arguments are constants.
            wselect = enviar_dados_rastreamento_plugg(txtIDOrder.Text, wc_status, "TESTE123", "http://testelinktransportador.com.br", Today)


            If wselect Then

                Select Case stMarketPlace.StatusCode
                    Case 200, 201

                        mensagem("Status", "Sucesso na atualizaçao do envio.")
                    Case Else
                        mensagem("Atenção!", "Retorno não identificado código " & stMarketPlace.StatusCode & ".")
                End Select


            Else
                mensagem("Atenção!", "Não foi possível fazer a integração da NF-e.")
            End If

        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' The preset buttons fill a matching pair of order id and shipment id, plus the LordaNor number
    ''' 100, 200 or 300.
    ''' </summary>
    Private Sub cmdPed1_Click(sender As Object, e As EventArgs) Handles cmdPed1.Click
        txtIDOrder.Text = "62e95adcaf57372b058627ba"
        txtIDenvio.Text = "62e95adcaf57372b058627bc"
        spPedido.Value = 100
    End Sub

    Private Sub cmdPed2_Click(sender As Object, e As EventArgs) Handles cmdPed2.Click
        txtIDOrder.Text = "62e95ad91df8702a409cb4d1"
        txtIDenvio.Text = "62e95ad91df8702a409cb4d3"
        spPedido.Value = 200
    End Sub

    Private Sub cmdPed3_Click(sender As Object, e As EventArgs) Handles cmdPed3.Click
        txtIDOrder.Text = "62e95ad61df8702a409cb4b4"
        txtIDenvio.Text = "62e95ad61df8702a409cb4b6"
        spPedido.Value = 300
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If Not confirma("Sincronização", "Pode receber todos os pedido ?") Then Exit Sub
        Dim tbLista As New DataSet

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim retorno As String
        retorno = receber_catalogo_produtos_Plugg()

    End Sub

    ''' <summary>
    ''' Sends the stock quantity of one child SKU, taking spEstoque's value as text. The handler
    ''' authenticates before the first attempt and checks the flag before sending anything.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim wc_sku As String = txtSKUFilho.Text
        Dim wc_estoque As String = spEstoque.Value.ToString
        Dim wresult As Boolean
        ' The flag is cleared before authenticating so that a True left from an earlier login
        ' cannot pass the check below.
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(True, True, False)
        If Not stMarketPlace.autenticacao_ok Then
            mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.")
            Exit Sub
        End If
        wresult = atualizar_estoque_pluggto(wc_sku, wc_estoque, 0)
        If wresult Then
            ' A 401 reply triggers a fresh authentication, after which the stock update is sent
            ' again.
            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True, False)
                If Not stMarketPlace.autenticacao_ok Then
                    mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.")
                    Exit Sub
                End If
                wresult = atualizar_estoque_pluggto(wc_sku, wc_estoque, 0)
                ' After the single retry, a False return or a second 401 is reported as an error,
                ' and no third attempt is made.
                If Not wresult OrElse stMarketPlace.StatusCode = 401 Then
                    mensagem("Erro", "Erro no envio.")
                End If
            End If
        Else
            mensagem("Erro", "Erro no envio.")
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        txtID.Text = Trim(txtID.Text)
        If txtID.Text = "" Then
            mensagem("Atenção!", "Informe o ID do pedido.")
            Exit Sub
        End If
        Try
            ' Confirms the hub order with LordaNor order number 0, the "ACK + Pedido Zero" case
            ' named in this field's caption.
            rotinas_plugg.confirmar_integracao_pedido_pluggto(txtID.Text, 0)
            mensagem("OK", "Informação registrada com sucesso.")
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        Dim wresult As Boolean
        wresult = receber_unico_produtos_Plugg(txtSKUPAI.Text)

    End Sub

    ''' <summary>
    ''' Loads every mp_modelo row needed for the handling-time update. Only the table and four
    ''' fields are described, and nothing is added to tbWhere.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_modelo", "mp_modelo", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_modelo", "codigo,usarskuantigo,skuantigo,produtomp")


        Try

            exibir_aguardando()
            ' Access type "D" runs the query through the local helper. Any other value sends the
            ' same descriptor tables through the web service client built by criar_obj_web(0).
            ' Both paths return a DataTable.
            If wc_tipoacesso = "D" Then
                tbMP_Modelos = select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbMP_Modelos = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            ' The wait dialog is closed before the result is checked, and the Catch closes it as
            ' well, so a failure does not leave it on screen.
            fechar_aguardando()

            ' An empty result is reported, and tbMP_Modelos keeps the empty table, so a later
            ' SimpleButton9 run would loop zero times.
            If tb_Vazia(tbMP_Modelos) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Sends spManuseio's value as the handling time for every loaded model, one request per row.
    ''' The progress bar's Maximum equals the row count and it steps once per row. With 250 rows,
    ''' for example, each step adds 0.4 percent.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Dim wc_linha As Integer
        Dim wc_json As String = ""
        Dim wc_manuseio As String = ""
        Dim wc_sku As String = ""


        If Not confirma("Manuseio", "Confirma atualização de " & Format(tbMP_Modelos.Rows.Count, "n0") & " produtos ?") Then
            Exit Sub
        End If

        wc_manuseio = spManuseio.Value.ToString

        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = tbMP_Modelos.Rows.Count
        ProgressBarControl1.Properties.Minimum = 0

        For wc_linha = 0 To tbMP_Modelos.Rows.Count - 1
            Dim dbRow As DataRow

            dbRow = tbMP_Modelos.Rows(wc_linha)

            ' A row whose usarskuantigo is True sends its skuantigo; otherwise codigo is the SKU.
            ' A row with codigo "X" and usarskuantigo False sends "X".
            If dbRow("usarskuantigo") = True Then
                wc_sku = dbRow("skuantigo")

            Else
                wc_sku = dbRow("codigo")

            End If

            wc_json = retorna_json_manuseio(wc_sku, wc_manuseio, dbRow("produtomp"))

            ' The return value is ignored, so a failed send for one row does not stop the loop or
            ' the progress bar.
            enviar_produto_pluggto(wc_sku, wc_json)

            ProgressBarControl1.PerformStep()
            ProgressBarControl1.Update()
            dbRow = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Builds the body by concatenation with double-quoted keys and escaped text values. For sku "A1",
    ''' valor "3" and name "Bolsa", it returns {"sku":"A1", "name":"Bolsa", "handling_time":3}.
    ''' </summary>
    Function retorna_json_manuseio(wc_skupai As String, wc_valor As String, wc_produtomp As String) As String
        Dim retorno As String = ""

        retorno = retorno & "{""sku"":" & Newtonsoft.Json.JsonConvert.ToString(wc_skupai) & ","
        retorno = retorno & " ""name"":" & Newtonsoft.Json.JsonConvert.ToString(wc_produtomp) & ","
        retorno = retorno & " ""handling_time"":" & wc_valor

        retorno = retorno & "}"

        Return retorno
    End Function


    ''' <summary>
    ''' Undoes the hub order's integration through desfazer_integracao_pedido_pluggto once the
    ''' trimmed id is not empty. Exceptions are shown through erro_comum.
    ''' </summary>
    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click

        txtIDAck.Text = Trim(txtIDAck.Text)
        If txtIDAck.Text = "" Then
            mensagem("Atenção!", "Informe o ID do pedido.")
            Exit Sub
        End If
        Try
            rotinas_plugg.desfazer_integracao_pedido_pluggto(txtIDAck.Text)
            mensagem("OK", "Informação registrada com sucesso.")
        Catch ex As Exception
            erro_comum(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Removes one image link for a barcode. It returns False when the delete call fails, or when a
    ''' 401 reply leads to a failed re-authentication. After a successful re-authentication it
    ''' returns True, but the delete is not sent again.
    ''' </summary>
    Public Function apagar_foto_comunica(wc_codbarras As String, wc_link As String) As Boolean

        Dim retorno As Boolean

        retorno = True
        If rotinas_plugg.apagar_imagem_pluggto(wc_codbarras, wc_link) Then

            If stMarketPlace.StatusCode = 401 Then
                stMarketPlace.autenticacao_ok = False
                autenticar_pluggto(True, True, False)
                If Not stMarketPlace.autenticacao_ok Then
                    mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.")


                    retorno = False


                End If
            End If

        Else
            mensagem("Erro", "Erro no envio.")

            retorno = False
        End If

        Return retorno

    End Function
    ''' <summary>
    ''' Product images are reached through the joins produto → modelo_cor_fotos → modelo_cor →
    ''' mp_modelo. The result is filtered on mp_modelo.atualizado with operator "=" and bit value 0.
    ''' The function returns True only when the query brings back rows.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim retorno As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo_cor.cod_modelo")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "linkimg01")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "linkimg02")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "linkimg03")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "linkimg04")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "linkimg05")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner Join modelo_cor_fotos on produto.cod_modelocor=modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner Join modelo_cor on modelo_cor_fotos.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbJoin, "produto", "inner Join mp_modelo on modelo_cor.cod_modelo=mp_modelo.cod_modelo")
        tabelas_SELECT_inserirwhere(tbWhere, "produto", "mp_modelo.atualizado", "Bit", 0, Today, "", 0, False, "=")
        ' Old rows are cleared first, then the query result replaces the table reference, so
        ' nothing from an earlier load remains.
        tbApagarFotos.Rows.Clear()
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbApagarFotos = select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbApagarFotos = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()

            If tb_Vazia(tbApagarFotos) Then
                erro_comum("Não foi possível processar consulta.")
                retorno = False
                Exit Function
            Else

                retorno = True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            retorno = False


        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Receives orders: it loads the channel table first, exits if that fails, then asks the user
    ''' to confirm. It then sends eight status filters and a date range to receber_pedidos_pluggto
    ''' along with tbCanalAux.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        Dim wc_tipo As String = ""
        Dim wc_intervalo As String = ""
        Dim tbLista As New DataSet
        If Not carregar_dataset_canal() Then
            Exit Sub
        End If

        If Not confirma("Sincronização", "Pode receber todos os pedidos ?") Then
            Exit Sub
        End If
        ' Each status is added as a repeated query parameter, giving
        ' "status=approved&status=shipping_informed&…&status=delivered" with eight entries.
        wc_tipo = "status=approved"

        wc_tipo = wc_tipo & "&status=shipping_informed"
        wc_tipo = wc_tipo & "&status=invoiced"
        wc_tipo = wc_tipo & "&status=waiting_invoice"
        wc_tipo = wc_tipo & "&status=invoice_error"
        wc_tipo = wc_tipo & "&status=picking"
        wc_tipo = wc_tipo & "&status=shipped"
        wc_tipo = wc_tipo & "&status=delivered"

        wc_intervalo = criar_intervalo_plugg()

        tbLista = rotinas_plugg.receber_pedidos_pluggto(wc_tipo, wc_intervalo, tbCanalAux, 1)


    End Sub

    ''' <summary>
    ''' Uses the same query pattern as carregar_dataset, over mp_canal with no filter added. It
    ''' returns True only when at least one channel row comes back.
    ''' </summary>
    Public Function carregar_dataset_canal() As Boolean
        Dim retorno As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbJoin As New DataTable("join")
        Dim tbWhere As New DataTable("where")
        Dim tbOrder As New DataTable("order")
        Dim tbGroup As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas, tbCampos, tbJoin, tbWhere, tbOrder, tbGroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "mp_canal", "mp_canal", 0)
        tabelas_SELECT_inserircampos(tbCampos, "mp_canal", "descricaomp")
        tabelas_SELECT_inserircampos(tbCampos, "mp_canal", "nometabelasku")

        tbCanalAux.Rows.Clear()
        Try

            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCanalAux = select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbCanalAux = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
            End If
            fechar_aguardando()

            If tb_Vazia(tbCanalAux) Then
                erro_comum("Não foi possível processar consulta.")
                retorno = False
                Exit Function
            Else

                retorno = True
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            retorno = False


        End Try

        Return retorno
    End Function

    ''' <summary>
    ''' Builds the date range for the order query, from seven days before today to tomorrow. If
    ''' today is day D, the result is D−7 and D+1, each in yyyy-MM-dd form, joined by "to" with no
    ''' spaces.
    ''' </summary>
    Public Function criar_intervalo_plugg() As String
        Dim retorno As String = ""
        Dim wc_data_inicio As String
        Dim wc_data_fim As String
        Dim wd_data_aux As Date

        wd_data_aux = Today
        wd_data_aux = wd_data_aux.AddDays(-7)
        wc_data_inicio = wd_data_aux.ToString("yyyy-MM-dd")

        wd_data_aux = Today
        wd_data_aux = wd_data_aux.AddDays(+1)
        wc_data_fim = wd_data_aux.ToString("yyyy-MM-dd")

        retorno = wc_data_inicio & "to" & wc_data_fim

        Return retorno
    End Function

End Class
