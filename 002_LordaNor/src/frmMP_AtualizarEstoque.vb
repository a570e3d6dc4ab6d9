''' <summary>
''' Compares the stock the marketplace last received (the estoquemp column of each product) with
''' current store stock, then sends changed quantities and model-colour prices to the marketplace
''' and records locally what was sent. Load reads the stores flagged usaestoquemp, all active stores
''' and the mp_parametros row. The filter button builds a store filter, asks the server for the
''' dataset ds (read here as produtos, estoque, estoquevirtual, modelocor and precos) and merges
''' stock into produtos with completar_estoque. The update button works only on that filtered ds:
''' quantities first, then prices, re-authenticating and retrying a row whenever a call reports
''' status 401. Each load, filter and save call uses WebServiceLocal when wc_tipoacesso is "D" and
''' otherwise a SOAP client from criar_obj_web.
''' </summary>
Public Class frmMP_AtualizarEstoque

    ''' <summary>
    ''' ds is replaced on each filter and is the only data the update button sends. tbLoja holds the
    ''' stores flagged usaestoquemp, tbLojaTodas all active stores, and tbParametros the
    ''' mp_parametros rows, whose first row drives margins, SKU choice and price equalisation.
    ''' </summary>
    Private ds As New DataSet, tbLoja As New DataTable, tbLojaTodas As New DataTable, tbParametros As New DataTable, tbPrecos As New DataTable
    ''' <summary>
    ''' "S" makes the filter leave the virtual store out of the store list, fetch its stock on its
    ''' own, and add it to each product's qtdtotal.
    ''' </summary>
    Private wc_usarmargemdif As String = "N"
    Private wn_margemdif As Integer = 0
    ''' <summary>
    ''' Store code of the virtual store, read from cod_lojavirtual and used both to exclude it in
    ''' where_lojas_dif and to build its own stock filter.
    ''' </summary>
    Private wn_cod_lojavirtual As Integer = 0
    Private Sub frmMP_AtualizarEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView3, Me.Name)

        ' Both send-mode options start at 1, the mode in which unchanged products are skipped.
        optTipoEnvio.EditValue = 1
        optTipoEnvio2.EditValue = 1
        If stUsuario.descricao = "VELMEREX" Then
            fraVelmerex.Visible = True
        Else
            fraVelmerex.Visible = False
            If wn_registrocliente = 2041960 Then
                fraBelnetor.Visible = True
            Else
                fraBelnetor.Visible = False
            End If

        End If

        ' carrega_dataset has already shown its error when it returns False, so the form just
        ' closes.
        If Not (carrega_dataset()) Then Me.Dispose() : Exit Sub
        ' Stays disabled until a filter run has filled ds.
        cmdAtualizar.Enabled = False

        ' Price-only mode hides every stock frame and collapses the splitter so that only the
        ' price grid shows.
        If stMarketPlace.atualizarapenasprecos Then
            fraMargem.Visible = False
            fraZenmetec98.Visible = False
            fraQuantidades.Visible = False
            fraEstoque.Visible = False
            fraGridEstoque.Visible = False
            SplitContainerControl1.SplitterPosition = 0
            Text = "Atualizar Preços Marketplace"
        Else
            fraMargem.Visible = True
            fraQuantidades.Visible = True
            fraEstoque.Visible = True
            If wn_registrocliente = 2054000 Then
                fraZenmetec98.Visible = True
                spZenmetecX.Value = 4
            Else
                fraZenmetec98.Visible = False
            End If
            fraGridEstoque.Visible = True
            SpinEdit1.Value = 0
            If tbLoja.Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem lojas com estoque configurado para uso no Marketplace.")
                Me.Dispose()
                Exit Sub
            End If
            ' carrega_dataset fails when mp_parametros is empty, so row 0 exists here.
            SpinEdit1.Value = tbParametros.Rows(0).Item("margempadrao")
            wc_usarmargemdif = tbParametros.Rows(0).Item("usarmargemdif")
            wn_margemdif = tbParametros.Rows(0).Item("margemdif")
            wn_cod_lojavirtual = tbParametros.Rows(0).Item("cod_lojavirtual")

            If tbParametros.Rows(0).Item("igualarprecos") = False Then
                fraPrecos.Visible = False
                ' Putting the splitter at the full width pushes the price panel out of view when
                ' prices are not equalised.
                SplitContainerControl1.SplitterPosition = SplitContainerControl1.Size.Width
                Text = "Atualizar Estoque Marketplace"
            Else
                Dim wf As Integer = 0
                ' The splitter position is 65% of the screen's working width less 150; for a
                ' 1920-pixel working area, 1770 × 0.65 gives about 1150.
                wf = (SystemInformation.WorkingArea.Width) - 150
                wf = (wf * 0.65)
                wf = Convert.ToInt32(Math.Truncate(wf))
                SplitContainerControl1.SplitterPosition = wf
                Text = "Atualizar Estoque e Preços Marketplace"
            End If
        End If
        fraPrecos.Visible = True

        ' In price-only mode, with igualarprecos off, the form has nothing to do, so it closes
        ' after the message.
        If stMarketPlace.atualizarapenasprecos Then
            If tbParametros.Rows(0).Item("igualarprecos") = False Then
                mensagem("Atenção!", "Os preços do marketplace devem ser atualizados diretamente no cadastro do produto.") : Me.Dispose() : Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the three reference tables and returns False after showing an error if a call throws
    ''' or any table comes back empty. The load handler relies on this to guarantee tbParametros row
    ''' 0 and at least one store.
    ''' </summary>
    Function carrega_dataset() As Boolean
        ' Clearing first keeps earlier rows out if the form is reloaded, although each table is
        ' then replaced by the server result.
        tbLoja.Rows.Clear()
        tbLojaTodas.Rows.Clear()
        tbParametros.Rows.Clear()

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' Describes a SELECT of loja.codigo limited to stores whose bit usaestoquemp equals True;
        ' the server runs it from these tables.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserirwhere(where, "loja", "usaestoquemp", "Bit", 0, Today, "", 0, True, "=")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbLojaTodas = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "*", "codigo", "")
            Else
                Dim WObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WObjWeb = criar_obj_web(0)
                tbLoja = WObjWeb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbLojaTodas = WObjWeb.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = WObjWeb.carrega_cadastro_padrao_campos(wn_wregcliente, "mp_parametros", "*", "codigo", "")
            End If
            fechar_aguardando()
            ' An empty result from any of the three calls counts as failure, because the filter
            ' and update steps index these tables directly.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbLojaTodas) Or tb_Vazia(tbParametros) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False : Exit Function
            Return True : Exit Function
        Catch ex As Exception
            ' The waiting screen is closed on failure as well, before the error is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False : Exit Function
        End Try

    End Function

    ''' <summary>
    ''' Runs the filter, then decides whether the update button may be used. With stock sent
    ''' automatically elsewhere, only price-only mode enables it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not (filtar_estoque()) Then Exit Sub
        ' With neither products nor prices to change, the form closes instead of leaving an empty
        ' grid.
        If ds.Tables("produtos").Rows.Count = 0 And ds.Tables("precos").Rows.Count = 0 Then mensagem("Atenção!", "Não existem atualizações a fazer.") : cmdAtualizar.Enabled = False : Me.Dispose() : Exit Sub
        If stMarketPlace.estoqueautomatico = False Then
            cmdAtualizar.Enabled = True
        Else
            If stMarketPlace.atualizarapenasprecos Then
                cmdAtualizar.Enabled = True
            Else
                cmdAtualizar.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation, builds the store filter, fetches ds from the server and completes the
    ''' stock columns, then binds produtos and modelocor to the two grids. Returns False if the user
    ''' cancels or any step throws.
    ''' </summary>
    Function filtar_estoque() As Boolean
        If Not (confirma("Filtar", "Pode filtrar os produtos ?")) Then Return False : Exit Function

        Try
            exibir_aguardando()
            Dim wc_where_lojas As String = ""
            Dim wc_where_lojas_estq_virtual As String = ""
            ' Without the margin split, a single filter covers all stock stores. With it, the
            ' virtual store is dropped from the list and passed as its own filter, e.g.
            ' "(estoque.cod_loja=9)" when cod_lojavirtual is 9.
            If wc_usarmargemdif = "N" Then
                wc_where_lojas = where_lojas()
                wc_where_lojas_estq_virtual = ""
            Else
                wc_where_lojas = where_lojas_dif()
                wc_where_lojas_estq_virtual = "(estoque.cod_loja=" & wn_cod_lojavirtual & ")"
            End If
            ' The spin edit's margin is passed to the server; send mode 2 on optTipoEnvio sends
            ' 100000 in its place.
            Dim wn_margemsegur As Integer = SpinEdit1.Value
            If optTipoEnvio.EditValue = 2 Then wn_margemsegur = 100000
            If wc_tipoacesso = "D" Then
                ds = WebServiceLocal.frmMP_Atualizacao_Estoque(wn_wregcliente, wn_margemsegur, wc_where_lojas, stMarketPlace.codmodeloatualizaestoque, stMarketPlace.atualizarapenasprecos, wc_usarmargemdif, wn_margemdif, wc_where_lojas_estq_virtual)
            Else
                Dim WObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' This call gets 20 from criar_obj_web, where the other calls here pass 0.
                WObjWeb = criar_obj_web(20)
                ds = WObjWeb.frmMP_Atualizacao_Estoque(wn_wregcliente, wn_margemsegur, wc_where_lojas, stMarketPlace.codmodeloatualizaestoque, stMarketPlace.atualizarapenasprecos, wc_usarmargemdif, wn_margemdif, wc_where_lojas_estq_virtual)
            End If

            ' produtos_zenmetec_98 must run before completar_estoque. The .98 stock rule reads
            ' precovenda on the produtos rows, and produtos_zenmetec_98 copies those prices from
            ' modelocor.
            If stMarketPlace.atualizarapenasprecos = False Then
                If wn_registrocliente = 2054000 Then produtos_zenmetec_98()
                completar_estoque()
            End If

            fechar_aguardando()

            ' With price equalisation off, modelocor is emptied, so the update's price loop sends
            ' nothing.
            If tbParametros.Rows(0).Item("igualarprecos") = False Then
                ds.Tables("modelocor").Rows.Clear()
            End If

            ' The grids bind to the live tables, so rows deleted in completar_estoque also
            ' disappear from view.
            Me.AtualizarestoqueBindingSource.DataSource = ds.Tables("produtos")
            Me.AtualizarprecosBindingSource.DataSource = ds.Tables("modelocor")

            If ds.Tables.Count = 0 Then mensagem("Atenção!", "Não foi possível carregar produtos.") : Return False : Exit Function
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False : Exit Function
        End Try


    End Function

    ''' <summary>
    ''' For each modelocor row whose price ends in .98, copies that price onto every produtos row
    ''' with the same cod_modelocor, so the .98 stock rule in completar_estoque sees it.
    ''' </summary>
    Function produtos_zenmetec_98() As Boolean
        ProgressBarControl4.EditValue = 0
        ProgressBarControl4.Properties.Step = 1
        ProgressBarControl4.Properties.PercentView = True
        ProgressBarControl4.Properties.Maximum = ds.Tables("modelocor").Rows.Count
        ProgressBarControl4.Properties.Minimum = 0
        Dim wn_x As Integer, wn_y As Integer, wf_preco As Single = 0, wn_dezcontecimal As Integer = 0
        For wn_x = 0 To ds.Tables("modelocor").Rows.Count - 1
            Dim tbModeloCor As System.Data.DataRow = ds.Tables("modelocor").Rows(wn_x)
            wf_preco = tbModeloCor("precovenda")
            ' The cents come from the fractional part times 100, rounded into an Integer; 49.98
            ' gives 0.98 × 100, which rounds to 98 even if the Single value is slightly off.
            wn_dezcontecimal = (wf_preco - Math.Truncate(wf_preco)) * 100
            If wn_dezcontecimal = 98 Then
                For wn_y = 0 To ds.Tables("produtos").Rows.Count - 1
                    If tbModeloCor("cod_modelocor") = ds.Tables("produtos").Rows(wn_y).Item("cod_modelocor") Then ds.Tables("produtos").Rows(wn_y).Item("precovenda") = tbModeloCor("precovenda")
                Next
            End If
            tbModeloCor = Nothing
            ProgressBarControl4.PerformStep()
            Me.ProgressBarControl4.Update()
        Next
        ' Accepting the changes stops the copied prices from showing as pending edits on the bound
        ' grid.
        ds.Tables("produtos").AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Fills qtdtotal, qtdvirtual and qtddiferenca on each produtos row from the estoque tables,
    ''' applies the .98 rule for one registration, and in send mode 1 removes products whose stock
    ''' already matches the marketplace.
    ''' </summary>
    Function completar_estoque() As Boolean

        ProgressBarControl2.EditValue = 0
        ProgressBarControl2.Properties.Step = 1
        ProgressBarControl2.Properties.PercentView = True
        ProgressBarControl2.Properties.Maximum = ds.Tables("produtos").Rows.Count
        ProgressBarControl2.Properties.Minimum = 0
        Dim wn_x As Integer, wn_y As Integer, wf_preco As Single = 0, wn_dezcontecimal As Integer = 0
        For wn_x = 0 To ds.Tables("produtos").Rows.Count - 1
            Dim tbProduto As DataRow = ds.Tables("produtos").Rows(wn_x)

            ' Only the first estoque row with the same codigo is used; a product with no match
            ' keeps the qtdtotal the server sent.
            For wn_y = 0 To ds.Tables("estoque").Rows.Count - 1
                If tbProduto("codigo") = ds.Tables("estoque").Rows(wn_y).Item("codigo") Then
                    tbProduto("qtdtotal") = ds.Tables("estoque").Rows(wn_y).Item("qtdtotal")
                    Exit For
                End If
            Next

            ' With the margin split, the virtual store's quantity is added on top; store 6 plus
            ' virtual 2 gives qtdtotal 8 and qtdvirtual 2.
            If wc_usarmargemdif = "S" Then
                For wn_y = 0 To ds.Tables("estoquevirtual").Rows.Count - 1
                    If tbProduto("codigo") = ds.Tables("estoquevirtual").Rows(wn_y).Item("codigo") Then
                        tbProduto("qtdtotal") = tbProduto("qtdtotal") + ds.Tables("estoquevirtual").Rows(wn_y).Item("qtdtotal")
                        tbProduto("qtdvirtual") = ds.Tables("estoquevirtual").Rows(wn_y).Item("qtdtotal")
                        Exit For
                    End If
                Next
            End If
            ' Positive when the marketplace holds more than is in stock; estoquemp 10 against
            ' qtdtotal 8 gives 2.
            tbProduto("qtddiferenca") = tbProduto("estoquemp") - tbProduto("qtdtotal")

            tbProduto = Nothing
            ProgressBarControl2.PerformStep()
            Me.ProgressBarControl2.Update()
        Next

        ' For this registration, a product whose price ends in .98 keeps store stock above the
        ' qtdvirtual part only when that extra is more than spZenmetecX. With qtdtotal 7,
        ' qtdvirtual 3 and spZenmetecX 4, the extra 4 is dropped and 3 is sent. With qtdtotal 9 the
        ' extra is 6, so 9 is sent.
        If wn_registrocliente = 2054000 Then
            Dim wn_diferencaestoque As Integer = 0
            For wn_x = 0 To ds.Tables("produtos").Rows.Count - 1
                Dim tbProduto As DataRow = ds.Tables("produtos").Rows(wn_x)
                wf_preco = tbProduto("precovenda")
                wn_dezcontecimal = (wf_preco - Math.Truncate(wf_preco)) * 100

                If wn_dezcontecimal = 98 Then
                    wn_diferencaestoque = tbProduto("qtdtotal") - tbProduto("qtdvirtual")
                    If wn_diferencaestoque <= spZenmetecX.Value Then
                        wn_diferencaestoque = 0
                    End If
                    tbProduto("qtdtotal") = tbProduto("qtdvirtual") + wn_diferencaestoque
                End If

                ' qtddiferenca is recomputed after any .98 adjustment so the grid shows the
                ' quantity that will actually be sent.
                tbProduto("qtddiferenca") = tbProduto("estoquemp") - tbProduto("qtdtotal")
                tbProduto = Nothing
            Next
        End If

        ' The progress bar is reset because the deletion pass below is counted again from zero.
        ProgressBarControl2.EditValue = 0
        ProgressBarControl2.Properties.Step = 1
        ProgressBarControl2.Properties.PercentView = True
        ProgressBarControl2.Properties.Maximum = ds.Tables("produtos").Rows.Count
        ProgressBarControl2.Properties.Minimum = 0

        ' Send mode 1 is the default. The VELMEREX user picks from optTipoEnvio (1, 2, 3). Other
        ' users use optTipoEnvio2 (1, 3) only when fraBelnetor is shown. The send handler repeats
        ' this choice, so the two must stay alike.
        Dim wn_envia_tudo As Integer = 1
        If stUsuario.descricao = "VELMEREX" Then
            wn_envia_tudo = optTipoEnvio.EditValue
        Else
            If fraBelnetor.Visible = True Then wn_envia_tudo = optTipoEnvio2.EditValue
        End If

        ' A model code other than 0 makes every product be sent even in mode 1.
        If wn_envia_tudo = 1 And stMarketPlace.codmodeloatualizaestoque = 0 Then
            ' Walking backwards keeps the indexes of rows not yet visited stable when a row is
            ' deleted.
            For wn_x = ds.Tables("produtos").Rows.Count - 1 To 0 Step -1
                Dim tbProduto As DataRow = ds.Tables("produtos").Rows(wn_x)
                If tbProduto("qtdtotal") = tbProduto("estoquemp") Then tbProduto.Delete()
                tbProduto = Nothing
                ProgressBarControl2.PerformStep()
                Me.ProgressBarControl2.Update()
            Next
        End If

        ' AcceptChanges removes the rows marked deleted, so the update loop only sees rows that
        ' stayed.
        ds.Tables("produtos").AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Builds the store condition for the stock query from tbLoja against tbLojaTodas. When every
    ''' active store uses stock, it returns an empty string. When exactly one is missing, it
    ''' excludes that one: stores 1,2,3 with 1 and 3 flagged give "(estoque.cod_loja&lt;&gt;2)".
    ''' Otherwise it lists the flagged stores: 1 and 2 out of four give "(estoque.cod_loja=1 or
    ''' estoque.cod_loja=2)".
    ''' </summary>
    Function where_lojas() As String
        Dim wc_where_lojas = "", wn_x As Integer = 0, wn_y As Integer = 0, wl_achou = False
        If tbLoja.Rows.Count = tbLojaTodas.Rows.Count Then
            wc_where_lojas = ""
            Return wc_where_lojas
            Exit Function
        End If

        ' This branch depends on tbLoja being a subset of tbLojaTodas; the first active store with
        ' no match in tbLoja becomes the excluded one.
        If tbLoja.Rows.Count + 1 = tbLojaTodas.Rows.Count Then
            For wn_x = 0 To tbLojaTodas.Rows.Count - 1
                Dim tbLD As System.Data.DataRow = tbLojaTodas.Rows(wn_x)
                wl_achou = False
                For wn_y = 0 To tbLoja.Rows.Count - 1
                    If tbLD("codigo") = tbLoja.Rows(wn_y).Item("codigo") Then wl_achou = True : Exit For
                Next
                If wl_achou = False Then wc_where_lojas = "(estoque.cod_loja<>" & tbLojaTodas.Rows(wn_x).Item("codigo") : Exit For
                tbLD = Nothing
            Next

        Else
            For wn_x = 0 To tbLoja.Rows.Count - 1
                Dim tbL As System.Data.DataRow = tbLoja.Rows(wn_x)
                If wc_where_lojas = "" Then
                    wc_where_lojas = "(estoque.cod_loja=" & tbL.Item("codigo")
                Else
                    wc_where_lojas = wc_where_lojas & " or estoque.cod_loja=" & tbL.Item("codigo")
                End If
                tbL = Nothing
            Next
        End If
        ' Every branch leaves the parenthesis open, so it is closed here, once, only when a
        ' condition was built.
        If wc_where_lojas <> "" Then wc_where_lojas = wc_where_lojas & ")"
        Return wc_where_lojas
    End Function
    ''' <summary>
    ''' Lists every flagged store except the virtual one as an OR condition; flagged stores 1, 2 and
    ''' virtual 9 give "(estoque.cod_loja=1 or estoque.cod_loja=2)". If the virtual store is the
    ''' only flagged one, the result is empty.
    ''' </summary>
    Function where_lojas_dif() As String
        Dim wc_where_lojas = "", wn_x As Integer = 0, wn_y As Integer = 0, wl_achou = False

        For wn_x = 0 To tbLoja.Rows.Count - 1
            Dim tbL As System.Data.DataRow = tbLoja.Rows(wn_x)
            If wn_cod_lojavirtual <> tbL("codigo") Then
                If wc_where_lojas = "" Then
                    wc_where_lojas = "(estoque.cod_loja=" & tbL.Item("codigo")
                Else
                    wc_where_lojas = wc_where_lojas & " or estoque.cod_loja=" & tbL.Item("codigo")
                End If
            End If

            tbL = Nothing
        Next
        If wc_where_lojas <> "" Then wc_where_lojas = wc_where_lojas & ")"
        Return wc_where_lojas
    End Function

    ''' <summary>
    ''' Sends the filtered data to the marketplace. Quantities for each produtos row go first,
    ''' unless the mode is price-only, then the prices of each modelocor row. After each accepted
    ''' call the local copy is updated to match. Any failure stops the run at that row.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles cmdAtualizar.Click

        ' Both checks need a filter run first; ds starts as an empty DataSet.
        If ds.Tables.Count = 0 Then mensagem("Atenção!", "Filtre os produtos antes da atualizar.") : Exit Sub
        If ds.Tables("produtos").Rows.Count = 0 And ds.Tables("modelocor").Rows.Count = 0 Then mensagem("Atenção!", "Filtre os produtos antes da atualizar.") : Exit Sub

        If stMarketPlace.atualizarapenasprecos Then
            If Not (confirma("Atualizar", "Pode atualizar preços do Marketplace ?")) Then Exit Sub
        Else
            If Not (confirma("Atualizar", "Pode atualizar estoque e preços do Marketplace ?")) Then Exit Sub
        End If

        ProgressBarControl1.EditValue = 0
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = ds.Tables("produtos").Rows.Count
        ProgressBarControl1.Properties.Minimum = 0

        ProgressBarControl3.EditValue = 0
        ProgressBarControl3.Properties.Step = 1
        ProgressBarControl3.Properties.PercentView = True
        ProgressBarControl3.Properties.Maximum = ds.Tables("modelocor").Rows.Count
        ProgressBarControl3.Properties.Minimum = 0

        ' The flag is cleared before authenticating so that a failed attempt cannot leave an
        ' earlier success in place.
        stMarketPlace.autenticacao_ok = False
        autenticar_pluggto(True, True, False)

        If stMarketPlace.autenticacao_ok = False Then mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.") : Exit Sub

        exibir_aguardando_marketplace()
        Dim wn_x As Integer = 0, wc_sku As String = ""

        If Not (stMarketPlace.atualizarapenasprecos) Then
            Dim wl_usar_sku As Boolean = False
            If tbParametros.Rows(0).Item("skuantigo") = True Then wl_usar_sku = True
            Dim wc_sku_posicao As String = ""
            ' The send mode is worked out as in completar_estoque, so rows skipped here match the
            ' ones that pass was deleting.
            Dim wn_envia_tudo As Integer = 1
            If stUsuario.descricao = "VELMEREX" Then
                wn_envia_tudo = optTipoEnvio.EditValue
            Else
                If fraBelnetor.Visible = True Then wn_envia_tudo = optTipoEnvio2.EditValue
            End If
            For wn_x = 0 To ds.Tables("produtos").Rows.Count - 1
                Dim tbProduto As DataRow = ds.Tables("produtos").Rows(wn_x)
                Dim wl_achou As Boolean = True
                If wn_envia_tudo = 1 And stMarketPlace.codmodeloatualizaestoque = 0 Then
                    If tbProduto("qtdtotal") = tbProduto("estoquemp") Then wl_achou = False
                End If

                If wl_achou = True Then
                    ' wc_sku carries the quantity being sent, as trimmed text, not a SKU.
                    wc_sku = tbProduto("qtdtotal").ToString
                    wc_sku = Trim(wc_sku)

                    Try
                        ' The marketplace position is the barcode, replaced by skuantigo when the
                        ' skuantigo parameter is on and the product's value is not blank.
                        wc_sku_posicao = tbProduto("codbarras")

                        If wl_usar_sku = True Then
                            If Trim(tbProduto("skuantigo")) <> "" Then wc_sku_posicao = Trim(tbProduto("skuantigo"))
                        End If

                        If atualizar_estoque_pluggto(wc_sku_posicao, wc_sku, 0) Then
                            ' On 401 the loop index is stepped back after re-authenticating, so
                            ' the For loop sends the same product again.
                            If stMarketPlace.StatusCode = 401 Then
                                stMarketPlace.autenticacao_ok = False
                                autenticar_pluggto(True, True, False)
                                If stMarketPlace.autenticacao_ok = False Then mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.") : Exit Sub
                                wn_x = wn_x - 1
                            Else
                                ' Saving qtdtotal as estoquemp means the next filter finds this
                                ' product unchanged and skips it in mode 1.
                                If Not (atualizar_estoquemp_produto(tbProduto("codigo"), tbProduto("qtdtotal"))) Then fechar_aguardando() : erro_comum("Não foi possível gravar o estoque do produto.") : Exit Sub
                            End If

                        Else : Exit Sub
                        End If
                    Catch ex As Exception
                        fechar_aguardando()
                        erro_comum(Err.Description)
                        Exit Sub
                    End Try

                End If
                tbProduto = Nothing
                ProgressBarControl1.PerformStep()
                Me.ProgressBarControl1.Update()
            Next
        End If

        Dim wc_json As String = "", wn_precov As Single = 0, wn_dezcontecimal As Integer = 0, wl_zenmetec98 As Boolean = False
        Dim wc_skupai As String, wl_padrao As Boolean
        For wn_x = 0 To ds.Tables("modelocor").Rows.Count - 1
            Dim tbMC As DataRow = ds.Tables("modelocor").Rows(wn_x)
            Try
                ' The parent SKU is the model code unless the row uses the legacy SKU. The marker
                ' "NETV_COR_DIFERENTE" switches to the colour's legacy SKU and forces the parent
                ' price to be sent as well.
                wc_skupai = tbMC("cod_modelo").ToString
                wl_zenmetec98 = False
                If tbMC("usarskuantigo") = True Then
                    If tbMC("skuantigo") = "NETV_COR_DIFERENTE" Then
                        wc_skupai = tbMC("skucorantigo")
                        wl_zenmetec98 = True
                    Else
                        wc_skupai = tbMC("skuantigo")
                    End If
                End If
                If wl_zenmetec98 Then wl_padrao = True Else wl_padrao = tbMC("padrao")

                ' The JSON lists this model-colour's variations from precos, all at the same
                ' selling price.
                wc_json = JSON_precos_filhos(wc_skupai, tbMC("codigo"), wl_padrao, tbMC("precovenda"))

                If atualizar_preco_pluggto(wc_skupai, wc_json) Then
                    If stMarketPlace.StatusCode = 401 Then
                        stMarketPlace.autenticacao_ok = False
                        autenticar_pluggto(True, True, False)
                        If stMarketPlace.autenticacao_ok = False Then mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.") : Exit Sub
                        ' As in the stock loop, stepping the index back retries this model-colour
                        ' after a 401.
                        wn_x = wn_x - 1
                    Else

                    ' The local save's return value is not checked, so the run goes on even if
                    ' this record was not written.
                    atualizar_preco_mp_local(tbMC("codigo"), tbMC("precovenda"))

                    ' For this registration a price ending in .98 also zeroes the marketplace and
                    ' local stock of every variation of that model-colour.
                    If wn_registrocliente = 2054000 Then
                        wn_precov = tbMC("precovenda")
                        wn_dezcontecimal = (wn_precov - Math.Truncate(wn_precov)) * 100
                        If wn_dezcontecimal = 98 Then
                            If Not (zerar_estoque_98(tbMC("codigo"))) Then fechar_aguardando() : erro_comum("Não foi possível zerar o estoque das variações.") : Exit Sub
                        End If
                    End If
                    End If

                Else : Exit Sub
                End If
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(Err.Description)
                Exit Sub
            End Try
            tbMC = Nothing
            ProgressBarControl3.PerformStep()
            Me.ProgressBarControl3.Update()
        Next

        fechar_aguardando()
        mensagem("Atenção!", "Atualização de estoque concluída.")
        ' The form closes once both loops finish; filtering again means opening it again.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Writes wn_qtd into produto.estoquemp for one product code. Returns False if the server call
    ''' throws or if the first row it returns has vf False, the only outcomes the callers check.
    ''' </summary>
    Function atualizar_estoquemp_produto(wn_codigo As Integer, wn_qtd As Integer) As Boolean

        Dim tbPedidos As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbPedidos, tbCampos)
        tabelas_IUD_inserirtabela(tbPedidos, "update", "produto", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tbCampos, "produto", "estoquemp", "Int", wn_qtd, Today, "", 0, True)

        Dim wl_sucesso As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPedidos, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_sucesso = False
                End Try
            Finally
            End Try
        Else
            Try
                Try
                    Dim WObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    WObjWeb = criar_obj_web(0)
                    tb = WObjWeb.atualizar_tabelas_padrao(wn_wregcliente, tbPedidos, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_sucesso = False
                End Try
            Finally
            End Try
        End If

        If wl_sucesso = False Then
            Return False
        Else
            If tb.Rows(0).Item("vf") = False Then Return False : Exit Function
            Return True
        End If
    End Function

    ''' <summary>
    ''' Builds the marketplace price payload for one model-colour. Each precos row with a matching
    ''' codigo becomes a variation object keyed by barcode, or by the trimmed skuantigo when that
    ''' parameter is on and the value is not blank. With wl_padrao the parent SKU also gets
    ''' special_price and price. For rows A and B the result is one parent object with a variations
    ''' array of two objects. The JSON uses single quotes.
    ''' </summary>
    Function JSON_precos_filhos(wc_skupai As String, wn_codmodelocor As Integer, wl_padrao As Boolean, wn_precovenda As Single) As String
        Dim wc_json = "", wn_x As Integer = 0, wc_skuposicao As String = "", wl_usar_sku As Boolean = False
        If tbParametros.Rows(0).Item("skuantigo") = True Then wl_usar_sku = True
        Dim wc_sku_posicao As String = ""
        For wn_x = 0 To ds.Tables("precos").Rows.Count - 1
            Dim tbPreco As DataRow = ds.Tables("precos").Rows(wn_x)
            If tbPreco("codigo") = wn_codmodelocor Then

                wc_sku_posicao = tbPreco("codbarras")
                If wl_usar_sku = True Then
                    If Trim(tbPreco("skuantigo")) <> "" Then wc_sku_posicao = Trim(tbPreco("skuantigo"))
                End If

                wc_json = wc_json & "{"
                wc_json = wc_json & "'sku':'" & wc_sku_posicao & "',"
                ' The same amount goes into special_price and price, formatted to 2 decimals by
                ' retorna_valor_string.
                wc_json = wc_json & "'special_price':" & retorna_valor_string(wn_precovenda, 2) & ","
                wc_json = wc_json & "'price':" & retorna_valor_string(wn_precovenda, 2) & ","
                wc_json = wc_json & "},"
            End If
            tbPreco = Nothing
        Next
        Dim wn_total_caracteres As Integer = 0
        ' If no precos row matches, wc_json stays empty and the trim is skipped.
        wn_total_caracteres = Len(wc_json)
        ' Only the comma after the last variation object is cut, so the array ends cleanly.
        If wn_total_caracteres > 0 AndAlso Mid(wc_json, wn_total_caracteres, 1) = "," Then wc_json = Mid(wc_json, 1, wn_total_caracteres - 1)
        Dim wc_preco_filho = retorna_valor_string(wn_precovenda, 2)
        If wl_padrao Then
            wc_json = "{'sku':'" & wc_skupai & "','special_price':" & wc_preco_filho & ",'price':" & wc_preco_filho & ",'variations':[" & wc_json & "]}"
        Else
            ' Without wl_padrao only the variations carry a price; the parent SKU is sent with no
            ' price fields.
            wc_json = "{'sku':'" & wc_skupai & "','variations':[" & wc_json & "]}"
        End If
        Return wc_json
    End Function


    ''' <summary>
    ''' Writes the same selling price into both preco and precoesp of mp_modelo_cor for one code,
    ''' matching the special_price and price just sent. Returns False on an exception or when the
    ''' server's first row has vf False.
    ''' </summary>
    Function atualizar_preco_mp_local(wn_codigo As Integer, wn_precovenda As Single) As Boolean

        Dim tbPedidos As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbPedidos, tbCampos)
        tabelas_IUD_inserirtabela(tbPedidos, "update", "mp_modelo_cor", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tbCampos, "mp_modelo_cor", "preco", "Decimal", 0, Today, "", wn_precovenda, False)
        tabelas_IUD_inserircampo(tbCampos, "mp_modelo_cor", "precoesp", "Decimal", 0, Today, "", wn_precovenda, False)

        Dim wl_sucesso As Boolean = True
        Dim tb As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Try
                    tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbPedidos, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_sucesso = False
                End Try
            Finally
            End Try
        Else
            Try
                Try
                    Dim WObjWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    WObjWeb = criar_obj_web(0)
                    tb = WObjWeb.atualizar_tabelas_padrao(wn_wregcliente, tbPedidos, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_sucesso = False
                End Try
            Finally
            End Try
        End If

        If wl_sucesso = False Then
            Return False
        Else
            If tb.Rows(0).Item("vf") = False Then Return False : Exit Function
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sends stock "0" for each variation in precos that belongs to this model-colour, and stores 0
    ''' as estoquemp of that variation's product so a later filter compares against zero. It returns
    ''' False on the first failed send or save, or if re-authentication fails, and True when every
    ''' variation has been handled, or when none match.
    ''' </summary>
    Function zerar_estoque_98(wn_codmodelocor As Integer) As Boolean
        Dim wc_json = "", wn_x As Integer = 0, wc_skuposicao As String = "", wl_usar_sku As Boolean = False
        If tbParametros.Rows(0).Item("skuantigo") = True Then wl_usar_sku = True
        Dim wc_sku_posicao As String = ""
        For wn_x = 0 To ds.Tables("precos").Rows.Count - 1
            Dim tbPreco As DataRow = ds.Tables("precos").Rows(wn_x)
            If tbPreco("codigo") = wn_codmodelocor Then

                wc_sku_posicao = tbPreco("codbarras")
                If wl_usar_sku = True Then
                    If Trim(tbPreco("skuantigo")) <> "" Then wc_sku_posicao = Trim(tbPreco("skuantigo"))
                End If

                ' Variation keys follow the same barcode or skuantigo choice as
                ' JSON_precos_filhos, so the zero quantity reaches the same SKUs that received the
                ' price.
                If atualizar_estoque_pluggto(wc_sku_posicao, "0", 0) Then
                    If stMarketPlace.StatusCode = 401 Then
                        stMarketPlace.autenticacao_ok = False
                        autenticar_pluggto(True, True, False)
                        If stMarketPlace.autenticacao_ok = False Then mensagem("Autenticação", "Não foi possível fazer autenticão na plataforma de Marketplace.") : Return False : Exit Function
                        ' Stepping the index back makes the loop resend zero to this variation
                        ' after a 401.
                        wn_x = wn_x - 1
                    Else
                        If Not (atualizar_estoquemp_produto(tbPreco("codigoproduto"), 0)) Then Return False
                    End If
                Else : Return False : Exit Function
                End If

            End If
            tbPreco = Nothing
        Next
        Return True
    End Function


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The grid layout is saved under the form's name, the same key the load handler reads
        ' from.
        salvar_layout_grid(Me.GridView3, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub NavBarGroupControlContainer1_Click(sender As Object, e As EventArgs) Handles NavBarGroupControlContainer1.Click

    End Sub
End Class
