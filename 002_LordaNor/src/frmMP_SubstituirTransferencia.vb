''' <summary>
''' Lets the user pick a replacement origin store for the transfer selected on
''' frmMP_TransferenciasPedido, then sends that choice to the server. On load the form copies that
''' form's transfer items and keeps only those of the selected transfer. carrega_dataset then
''' fetches the active stores, stock, pending stock and SMS parameters. popular_estoque builds a
''' master-detail set with one parent row per store and one child row per store and item. Each child
''' gets its available stock, and a store is marked "ESTOQUE OK" only if it covers every item.
''' Selecting a store asks for confirmation, calls the substitution service, and then notifies and
''' logs each of the store's SMS phones. Load must run first, because it fills tbItens and creates
''' the tbExibe and tbEstoqueTotal columns that the later methods depend on.
''' </summary>
Public Class frmMP_SubstituirTransferencia
    '
    Public tbLoja As New DataTable()
    ''' <summary>
    ''' Stock per store and product as returned by the service; retorna_estoque_produto_loja reads
    ''' its cod_loja, cod_produto and qtdtotal columns. The whole table is replaced on each load.
    ''' </summary>
    Private tbEstoque As New DataTable()
    ''' <summary>
    ''' Pending stock with the same layout as tbEstoque, read by
    ''' retorna_estoque_produto_loja_pendente and subtracted from the initial quantity.
    ''' </summary>
    Private tbEstoquePendente As New DataTable()
    ''' <summary>
    ''' One row per item of the selected transfer, rebuilt in carrega_dataset;
    ''' popular_produto_por_loja copies it into the child rows of every store.
    ''' </summary>
    Public tbExibe As New DataTable()
    ''' <summary>
    ''' Only its first row is used, supplying usuario, senha and enviosmslocal to enviar_sms_aviso.
    ''' </summary>
    Private tbCBParametros As New DataTable()
    ''' <summary>
    ''' Filled by automatizacao_status.preencher_tabela_estoque_total from the child rows; its two
    ''' columns are created only on the first load.
    ''' </summary>
    Private tbEstoqueTotal As New DataTable("total")
    '
    Private tbItens As New DataTable()
    ''' <summary>
    ''' Code of the transfer being substituted; it filters tbItens and is sent to the substitution
    ''' service.
    ''' </summary>
    Private wn_codigotransferencia As Integer
    ''' <summary>
    ''' Origin and destination store codes of the transfer, compared with the chosen store to ask
    ''' for extra confirmation.
    ''' </summary>
    Private wn_lojaorigem As Integer
    Private wn_lojadestino As Integer
    '
    Private Sub frmMP_SubstituirTransferencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wrw As DataRow, wc_lojaorig As String, wc_lojadestin As String
        Dim wn_cont As Integer
        '
        wrw = My.Forms.frmMP_TransferenciasPedido.ds.Tables("transferencias").Rows(Rotinas.wn_linhadev(My.Forms.frmMP_TransferenciasPedido.GridView1))
        '
        wn_codigotransferencia = wrw("codigo")
        wn_lojaorigem = wrw("cod_lojasaida")
        wn_lojadestino = wrw("cod_lojaentrada")
        ' Store names are looked up by code in the other form's lojas table, only for the frame
        ' caption.
        wc_lojaorig = Rotinas.find_dataset(My.Forms.frmMP_TransferenciasPedido.ds.Tables("lojas"), "codigo", "fantasia", wn_lojaorigem)
        wc_lojadestin = Rotinas.find_dataset(My.Forms.frmMP_TransferenciasPedido.ds.Tables("lojas"), "codigo", "fantasia", wn_lojadestino)
        wrw = Nothing
        '
        fraTransferencia.Text = "Transferência Nº " & wn_codigotransferencia & " - " & "Origem: " & wc_lojaorig & " - " & "Destino: " & wc_lojadestin
        '
        tbItens = My.Forms.frmMP_TransferenciasPedido.ds.Tables("itenstransferencia").Copy
        ' The grid is bound before the filtering, but it shows only the rows that remain after
        ' AcceptChanges.
        TransferenciaincluirBindingSource.DataSource = tbItens
        ' Iterates from the last row down so that removing a row never shifts the index of a row
        ' not yet visited.
        For wn_cont = tbItens.Rows.Count - 1 To 0 Step -1
            ' Each row's cod_transferencia is compared with the selected code; rows of other
            ' transfers are marked deleted.
            wrw = tbItens.Rows(wn_cont)
            If wrw("cod_transferencia") <> wn_codigotransferencia Then
                wrw.Delete()
            End If
            wrw = Nothing
        Next
        ' Commits the deletions so the rows from other transfers are gone for good; later loops
        ' over tbItens would otherwise reach rows in the Deleted state, whose fields cannot be
        ' read.
        tbItens.AcceptChanges()
        '
        If tbEstoqueTotal.Columns.Count = 0 Then
            ' The columns are added only when the table has none, because adding a column name a
            ' second time would throw; later loads only clear the rows.
            tbEstoqueTotal.Columns.Add("cod_produto", GetType(Integer))
            tbEstoqueTotal.Columns.Add("qtdtotal", GetType(Integer))
        Else
            tbEstoqueTotal.Rows.Clear()
        End If
        '
        If tbExibe.Columns.Count = 0 Then
            ' The display columns are created once in the same way; carrega_dataset clears and
            ' refills the rows.
            tbExibe.Columns.Add("cod_produto", GetType(Integer))
            tbExibe.Columns.Add("sku", GetType(String))
            tbExibe.Columns.Add("descricao", GetType(String))
            tbExibe.Columns.Add("qtd", GetType(Integer))
            tbExibe.Columns.Add("cornet", GetType(String))
            tbExibe.Columns.Add("tamanhonet", GetType(String))
        End If
        '
        If carrega_dataset() = False Then
            ' If any server table could not be loaded, the form is disposed and popular_estoque
            ' never runs.
            Me.Dispose()
            Exit Sub
        End If
        '
        popular_estoque()
    End Sub
    '
    Public Function carrega_dataset() As Boolean
        Dim wn_inc As Integer, tbEnvio As DataTable, wrw As DataRow
        Dim tb1 As New DataTable("tabelas"), tb2 As New DataTable("campos")
        Dim tb3 As New DataTable("join"), tb4 As New DataTable("where"), tb5 As New DataTable("order"), tb6 As New DataTable("group")
        '
        tbLoja.Rows.Clear()
        ' The loja and stock tables are cleared here but are then replaced by the service results.
        tbEstoque.Rows.Clear()
        tbEstoquePendente.Rows.Clear()
        ' Rows are cleared before every refill, so calling this again does not duplicate the
        ' items.
        tbExibe.Rows.Clear()
        ' Emptying both typed tables lets popular_estoque address parent rows by the loop index
        ' starting at zero.
        DsMarketplace.loja_estoque_pai.Rows.Clear()
        DsMarketplace.loja_estoque_filho.Rows.Clear()
        '
        tbEnvio = New DataTable("envio")
        ' tbEnvio carries only the product codes of the transfer items and is the filter passed to
        ' both stock queries.
        tbEnvio.Columns.Add("cod_produto", GetType(Integer))
        '
        For wn_inc = 0 To tbItens.Rows.Count - 1
            wrw = tbItens.Rows(wn_inc)
            tbEnvio.Rows.Add()
            tbEnvio.Rows(tbEnvio.Rows.Count - 1)("cod_produto") = wrw("cod_produto")
            '
            tbExibe.Rows.Add()
            ' The requested quantity comes from the item's "transferir" column and later becomes
            ' qtdvenda in every store's child rows.
            tbExibe.Rows(tbExibe.Rows.Count - 1)("cod_produto") = wrw("cod_produto")
            tbExibe.Rows(tbExibe.Rows.Count - 1)("sku") = wrw("codbarras")
            tbExibe.Rows(tbExibe.Rows.Count - 1)("descricao") = wrw("descricao_modelo")
            tbExibe.Rows(tbExibe.Rows.Count - 1)("qtd") = wrw("transferir")
            tbExibe.Rows(tbExibe.Rows.Count - 1)("cornet") = wrw("cor_aux")
            tbExibe.Rows(tbExibe.Rows.Count - 1)("tamanhonet") = wrw("descricao_tamanho")
            '
            wrw = Nothing
        Next
        '
        Rotinas.tabelas_SELECT_criar(tb1, tb2, tb3, tb4, tb5, tb6)
        '
        Rotinas.tabelas_SELECT_inserirtabela(tb1, "loja", "loja", 0)
        '
        Rotinas.tabelas_SELECT_inserircampos(tb2, "loja", "codigo")
        ' The store query reads code, name, short name and two SMS phone fields from active stores
        ' ordered by name; the phones are used after a substitution succeeds.
        Rotinas.tabelas_SELECT_inserircampos(tb2, "loja", "fantasia")
        Rotinas.tabelas_SELECT_inserircampos(tb2, "loja", "siglaloja")
        Rotinas.tabelas_SELECT_inserircampos(tb2, "loja", "fonesmsmp1")
        Rotinas.tabelas_SELECT_inserircampos(tb2, "loja", "fonesmsmp2")
        '
        Rotinas.tabelas_SELECT_inserirwhere(tb4, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")
        '
        Rotinas.tabelas_SELECT_inserirorder(tb5, "loja", "fantasia")
        '
        Try
            ' The wait indicator stays open across all four service calls.
            Rotinas.exibir_aguardando()
            '
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                ' Access type "D" uses WebServiceLocal, and any other type uses a SOAP client.
                ' Both branches request the same four tables, with the where and join tables
                ' passed in that order.
                tbEstoque = WebServiceLocal.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = WebServiceLocal.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb1, tb2, tb4, tb3, tb5, tb6)
                tbCBParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
            Else
                ' The client built by New is at once replaced by the object from
                ' Rotinas.criar_obj_web(0).
                Dim wsNV_Rotaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV_Rotaguarda = Rotinas.criar_obj_web(0)
                tbLoja = wsNV_Rotaguarda.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb1, tb2, tb4, tb3, tb5, tb6)
                tbEstoque = wsNV_Rotaguarda.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = wsNV_Rotaguarda.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbCBParametros = wsNV_Rotaguarda.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
            End If
            ' The wait indicator is closed on the success path here and again in the Catch, so it
            ' never stays open.
            Rotinas.fechar_aguardando()
            '
            If Rotinas.tb_Vazia(tbLoja) Or Rotinas.tb_Vazia(tbCBParametros) Or Rotinas.tb_Vazia(tbEstoque) Or Rotinas.tb_Vazia(tbEstoquePendente) Then
                ' If Rotinas.tb_Vazia reports any one of the four tables, the whole load fails, so
                ' the form cannot be used without all of them.
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            ' An exception from any call closes the indicator, shows its message and fails the
            ' load the same way as an empty table.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try
    End Function
    '
    Public Function popular_estoque() As Boolean
        Dim wrw As DataRow, wn_inc As Integer
        '
        For wn_inc = 0 To tbLoja.Rows.Count - 1
            ' Parent rows follow tbLoja's order, which is by store name, and each one starts with
            ' obs "-" until the third pass sets it.
            DsMarketplace.loja_estoque_pai.Rows.Add()
            ' Indexing by wn_inc works only because loja_estoque_pai was cleared in
            ' carrega_dataset, so row wn_inc is the row just added.
            wrw = DsMarketplace.loja_estoque_pai.Rows(wn_inc)
            wrw("cod_loja") = tbLoja.Rows(wn_inc)("codigo")
            wrw("fantasia") = tbLoja.Rows(wn_inc)("fantasia")
            wrw("obs") = "-"
            wrw = Nothing
            '
            popular_produto_por_loja(tbLoja.Rows(wn_inc)("codigo"))
        Next
        '
        For wn_inc = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            ' This second pass runs only after every store's child rows exist, filling initial and
            ' pending stock for each store and product pair.
            wrw = DsMarketplace.loja_estoque_filho.Rows(wn_inc)
            '
            wrw("qtdinicial") = retorna_estoque_produto_loja(wrw("cod_loja"), wrw("cod_produto"))
            wrw("qtdpendente") = retorna_estoque_produto_loja_pendente(wrw("cod_loja"), wrw("cod_produto"))
            '
            wrw("qtdestoque") = wrw("qtdinicial") - wrw("qtdpendente")
            wrw = Nothing
        Next
        '
        For wn_inc = 0 To DsMarketplace.loja_estoque_pai.Rows.Count - 1
            ' This third pass needs qtdestoque already set on every child row, because
            ' retorna_possibilidade_atendimento compares it with qtdvenda.
            wrw = DsMarketplace.loja_estoque_pai.Rows(wn_inc)
            wrw("obs") = retorna_possibilidade_atendimento(wrw("cod_loja"))
            wrw = Nothing
        Next
        '
        For wn_inc = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            Dim wrw_i = DsMarketplace.loja_estoque_filho.Rows(wn_inc)
            ' This is called once per child row, so each product is passed once for every store.
            automatizacao_status.preencher_tabela_estoque_total(wrw_i("cod_produto"), DsMarketplace.loja_estoque_filho, tbEstoqueTotal)
            wrw_i = Nothing
        Next
        '
        Return True
    End Function
    '
    Public Function popular_produto_por_loja(wn_codloja As Integer) As Boolean
        Dim wrw As DataRow, wn_inc As Integer
        '
        For wn_inc = 0 To tbExibe.Rows.Count - 1
            ' This adds one child row per transfer item for each store. For example, 3 stores and
            ' 4 items give 12 rows.
            DsMarketplace.loja_estoque_filho.Rows.Add()
            ' The row just added is the last one, so it is read back by Count - 1 before its
            ' fields are filled.
            wrw = DsMarketplace.loja_estoque_filho.Rows(DsMarketplace.loja_estoque_filho.Rows.Count - 1)
            wrw("cod_loja") = wn_codloja
            wrw("cod_produto") = tbExibe.Rows(wn_inc)("cod_produto")
            wrw("sku") = tbExibe.Rows(wn_inc)("sku")
            wrw("descricao") = tbExibe.Rows(wn_inc)("descricao")
            ' qtdvenda holds the quantity the transfer asks for, the figure each store's available
            ' stock must reach.
            wrw("qtdvenda") = tbExibe.Rows(wn_inc)("qtd")
            wrw("cornet") = tbExibe.Rows(wn_inc)("cornet")
            wrw("tamanhonet") = tbExibe.Rows(wn_inc)("tamanhonet")
            wrw = Nothing
        Next
        '
        Return True
    End Function
    '
    Public Function retorna_estoque_produto_loja(wn_codloja As Integer, wn_codproduto As Integer) As Integer
        ' The lookup is a linear scan of tbEstoque, run once per child row, so the work grows with
        ' stores × items × stock rows.
        Dim wn_inc As Integer, wrw As DataRow, wn_qtd As Integer
        '
        wn_qtd = 0
        '
        For wn_inc = 0 To tbEstoque.Rows.Count - 1
            wrw = tbEstoque.Rows(wn_inc)
            '
            If (wrw("cod_loja") = wn_codloja) And (wrw("cod_produto") = wn_codproduto) Then
                ' Only the first matching row with a positive qtdtotal is used. Duplicate matches
                ' are not summed, and a store with no match or only zero or negative values counts
                ' as 0.
                If wrw("qtdtotal") > 0 Then
                    wn_qtd = wrw("qtdtotal")
                    Exit For
                End If
            End If
            wrw = Nothing
        Next
        '
        Return wn_qtd
    End Function
    '
    Public Function retorna_estoque_produto_loja_pendente(wn_codloja As Integer, wn_codproduto As Integer) As Integer
        ' Pending stock follows the same rule as retorna_estoque_produto_loja: the first match
        ' with a positive qtdtotal is used, and otherwise the result is 0.
        Dim wn_inc As Integer, wrw As DataRow, wn_qtd As Integer
        '
        wn_qtd = 0
        '
        For wn_inc = 0 To tbEstoquePendente.Rows.Count - 1
            wrw = tbEstoquePendente.Rows(wn_inc)
            '
            If (wrw("cod_loja") = wn_codloja) And (wrw("cod_produto") = wn_codproduto) Then
                If wrw("qtdtotal") > 0 Then
                    wn_qtd = wrw("qtdtotal")
                    Exit For
                End If
            End If
            wrw = Nothing
        Next
        '
        Return wn_qtd
    End Function
    '
    Public Function retorna_possibilidade_atendimento(wn_codloja As Integer) As String
        Dim wn_inc As Integer, wrw As DataRow, wc_obs As String, wb_atende As Boolean
        wc_obs = "-"
        '
        wb_atende = True
        ' The loop scans every child row, skips those of other stores, and stops at the first item
        ' the store cannot cover.
        For wn_inc = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1 Step 1
            wrw = DsMarketplace.loja_estoque_filho.Rows(wn_inc)
            If (wrw("cod_loja") = wn_codloja) Then
                ' A store covers the transfer only if every item has qtdestoque >= qtdvenda. For
                ' example, 1 available against 2 requested marks the store "-". If there are no
                ' items, every store gets "ESTOQUE OK".
                If wrw("qtdestoque") < wrw("qtdvenda") Then
                    wb_atende = False
                    Exit For
                End If
            End If
            wrw = Nothing
        Next
        '
        If wb_atende = True Then wc_obs = "ESTOQUE OK"
        ' The returned text is stored in the parent's obs column, and selecionar_loja_atendimento
        ' refuses any store whose obs is "-".
        Return wc_obs
    End Function
    '
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' The form closes only when the whole selection succeeded; on any False it stays open so
        ' another store can be picked.
        If selecionar_loja_atendimento() = True Then
            ' confirmapedido is set only when a store was actually confirmed. Closing through
            ' Cancelar leaves it untouched.
            VariaveisPublicas.stMarketPlace.confirmapedido = True
            Me.Dispose()
        End If
    End Sub
    '
    Public Function selecionar_loja_atendimento() As Boolean
        ' The steps are validation, confirmations, the server call, and then SMS notices. Any
        ' failure before the notices returns False without changing anything on the server.
        Dim wn_loja As Integer, wn_vf As Boolean, tbRet As DataTable, wc_fantasia As String, wrw As DataRow, wc_fonesms As String, wc_fonesms1 As String
        '
        If Rotinas.linha_valida(GridView1) = False Then Return False
        '
        If DsMarketplace.loja_estoque_pai.Rows(Rotinas.wn_linhadev(GridView1))("obs") = "-" Then
            Rotinas.mensagem("Atenção!", "Loja não tem estoque disponível para atender o pedido.")
            Return False
        End If
        '
        wrw = DsMarketplace.loja_estoque_pai.Rows(Rotinas.wn_linhadev(GridView1))
        wn_loja = wrw("cod_loja")
        wc_fantasia = wrw("fantasia")
        wrw = Nothing
        '
        If wn_loja = wn_lojaorigem Then
            If Not Rotinas.confirma("Atenção", "Loja escolhida é a mesma que recusou a transferência. Deseja selecionar mesmo assim ?") Then Return False
        End If
        If wn_loja = wn_lojadestino Then
            If Not Rotinas.confirma("Atenção", "Loja escolhida é a mesma loja de destino da transferência. Deseja selecionar mesmo assim ?") Then Return False
        End If
        '
        If Not Rotinas.confirma("Substituir", "Confirma transferência com loja de origem  " & wc_fantasia & " ?") Then Return False
        '
        wn_vf = True
        tbRet = New DataTable
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRet = WebServiceLocal.frmMP_Auto_SubstituirTransferencia(VariaveisPublicas.wn_wregcliente, wn_codigotransferencia, wn_loja)
            Catch ex As Exception
                wn_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wsNV_Rotaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV_Rotaguarda = Rotinas.criar_obj_web(0)
                tbRet = wsNV_Rotaguarda.frmMP_Auto_SubstituirTransferencia(VariaveisPublicas.wn_wregcliente, wn_codigotransferencia, wn_loja)
            Catch ex As Exception
                wn_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        '
        If wn_vf = False Then
            ' A call that raised an exception is reported as a connection failure, and its own
            ' message is not shown.
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        '
        If tbRet.Rows(0)("vf") = False Then
            ' The service answers in its first row with vf and mensagem. When vf is False its
            ' message is shown and no SMS is sent.
            Rotinas.erro_comum(tbRet.Rows(0)("mensagem"))
            Return False
        End If
        '
        wc_fonesms = Rotinas.find_dataset(tbLoja, "codigo", "fonesmsmp1", wn_loja)
        wc_fonesms1 = Rotinas.find_dataset(tbLoja, "codigo", "fonesmsmp2", wn_loja)
        wc_fonesms = Trim(wc_fonesms)
        wc_fonesms1 = Trim(wc_fonesms1)
        If wc_fonesms <> "" Then
            Try
                Me.enviar_sms_aviso(wc_fonesms)
            Catch ex As Exception

            End Try
        End If
        If wc_fonesms1 <> "" Then
            Try
                Me.enviar_sms_aviso(wc_fonesms1)
            Catch ex As Exception

            End Try
        End If
        '
        Return True
    End Function
    '
    Public Function enviar_sms_aviso(wc_fone As String) As Boolean
        Dim wc_usuario As String, wc_senha As String, wrw As DataRow, wb_enviolocal As Boolean, wc_retorno As String
        '
        If tbCBParametros.Columns.Count = 0 Then Return False
        If tbCBParametros.Rows.Count = 0 Then Return False
        '
        wc_usuario = ""
        wc_senha = ""
        wrw = tbCBParametros.Rows(0)
        If IsDBNull(wrw("usuario")) = False Then wc_usuario = Trim(wrw("usuario"))
        If IsDBNull(wrw("senha")) = False Then wc_senha = Trim(wrw("senha"))
        wrw = Nothing
        '
        If wc_usuario = "" Or wc_senha = "" Then Return False
        '
        wb_enviolocal = tbCBParametros.Rows(0)("enviosmslocal")
        '
        VariaveisPublicas.stSMS.usuario = wc_usuario
        ' The shared stSMS fields are set just before RotinasWeb.enviarSMS is called, which
        ' receives only the enviosmslocal flag.
        VariaveisPublicas.stSMS.senha = wc_senha
        VariaveisPublicas.stSMS.fone = wc_fone
        ' The text names the marketplace order from stMarketPlace.codpedido, not the transfer
        ' code.
        VariaveisPublicas.stSMS.mensagem = "Pedido do Marketplace numero " & VariaveisPublicas.stMarketPlace.codpedido & " precisa da sua confirmacao."
        ' The enviosmslocal value is taken from the parameters' first row and passed straight
        ' through as the send-mode flag.
        wc_retorno = RotinasWeb.enviarSMS(wb_enviolocal)
        ' Only the return code "000" counts as sent, and only then is the message logged. The
        ' method returns True whether or not the send succeeded.
        If wc_retorno = "000" Then
            Me.registrar_mensagem_marketplace(wc_fone)
        End If
        Return True
    End Function
    '
    Public Function registrar_mensagem_marketplace(wc_fone As String) As Boolean
        ' The message is logged as one insert into cb_mensagem, built with Rotinas.tabelas_IUD_*
        ' and sent through atualizar_tabelas_padrao.
        Dim wc_hr As String, tb1 As New DataTable("tabelas"), tb2 As New DataTable("campos"), wb_vf As Boolean, tbRet As New DataTable
        '
        wc_hr = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2) & ":" & Rotinas.strzeron(Second(Now), 2)
        '
        Rotinas.tabelas_IUD_criar(tb1, tb2)
        '
        Rotinas.tabelas_IUD_inserirtabela(tb1, "insert", "cb_mensagem", "", 0)
        ' The row gets today's date, the time text built above, the phone number and msgextra 3.
        Rotinas.tabelas_IUD_inserircampo(tb2, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        Rotinas.tabelas_IUD_inserircampo(tb2, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hr, 0, False)
        Rotinas.tabelas_IUD_inserircampo(tb2, "cb_mensagem", "celmensagem", "String", 0, Today, wc_fone, 0, True)
        Rotinas.tabelas_IUD_inserircampo(tb2, "cb_mensagem", "msgextra", "Int", 3, Today, "", 0, True)
        '
        wb_vf = True
        tbRet = New DataTable
        ' The access type selects the same local or SOAP path as the other server calls, and the
        ' wait indicator is closed in Finally.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRet = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                wb_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wsNV_Rotaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNV_Rotaguarda = Rotinas.criar_obj_web(0)
                tbRet = wsNV_Rotaguarda.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                wb_vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        '
        If wb_vf = False Then Return False
        '
        If tbRet.Rows(0)("vf") = False Then
            ' A failed log entry returns False, but the caller ignores the result, so the message
            ' is not resent.
            Return False
        End If
        '
        Return True
    End Function
    '
    Private Sub navExpandir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExpandir.LinkClicked
        Me.expandir_contrair(1)
    End Sub
    '
    Private Sub navContrair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContrair.LinkClicked
        Me.expandir_contrair(2)
    End Sub
    '
    Public Function expandir_contrair(wn_tipo As Integer) As Boolean
        ' The loop runs over GridView1.RowCount, which is the store rows currently shown by the
        ' master view.
        Dim wn_inc As Integer
        '
        For wn_inc = 0 To GridView1.RowCount - 1
            ' A value of 1 expands every store row; any other value collapses them.
            If wn_tipo = 1 Then
                GridView1.ExpandMasterRow(wn_inc)
            Else
                GridView1.CollapseMasterRow(wn_inc)
            End If
        Next
        '
        Return True
    End Function
    '
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Cancelling only disposes the form, and nothing is sent to the server.
        Me.Dispose()
    End Sub
    '
End Class
