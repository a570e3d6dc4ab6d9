' Shows each active store with its stock for every item of the current marketplace order, so an
' operator can choose which store serves, receives or takes over the order. Load sets button
' visibility from VariaveisPublicas.stMarketPlace.nomeform, then carrega_dataset fetches stores,
' stock, pending stock and parameters, and popular_estoque fills the DsMarketplace master table
' (loja_estoque_pai) and detail table (loja_estoque_filho). The select, redirect and
' multiple-transfer actions send the decision to the server and then write the outcome into the
' calling form's dataset or into VariaveisPublicas. The caller must set stMarketPlace (nomeform,
' codpedido and, for selection, the focused order row) before opening the form. Each action closes
' the form by disposing it.
Imports DevExpress.LookAndFeel

Public Class frmMP_PedidoLojaAtendimento

    ''' <summary>
    ''' Filled from the server in carrega_dataset; holds the codigo, fantasia, siglaloja and
    ''' fonesmsmp1/2 columns, which are later searched for SMS phone numbers.
    ''' </summary>
    Public tbLoja As New DataTable '---- TABELA DE LOJAS
    ''' <summary>
    ''' One row per store and product, read through qtdtotal by retorna_estoque_produto_loja.
    ''' </summary>
    Dim tbEstoque As New DataTable '---- TABELA DE ESTOQUE POR LOJA
    ''' <summary>
    ''' Same layout as tbEstoque; its qtdtotal is subtracted from stock to get the usable quantity.
    ''' </summary>
    Dim tbEstoquePendente As New DataTable '---- TABELA DE ESTOQUE POR LOJA PENDENTE
    ''' <summary>
    ''' Order lines being served; rebuilt by carrega_dataset on each load and copied once per store
    ''' into loja_estoque_filho.
    ''' </summary>
    Public tbExibe As New DataTable '---- TABELA DE PRODUTOS DO PEDIDO
    ''' <summary>
    ''' Holds usuario, senha and enviosmslocal, read from row 0 by enviar_sms_aviso.
    ''' </summary>
    Dim tbCBParametros As New DataTable '---- TABELA DE PARAMETROS DO COMBIO CELULAR
    ''' <summary>
    ''' Filled by automatizacao_status.preencher_tabela_estoque_total in popular_estoque and passed
    ''' to mp_registrar_rodizio after a selection.
    ''' </summary>
    Dim tbEstoqueTotal As New DataTable("total")
    ''' <summary>
    ''' Supplies bloqueioavancado, which can block the multiple-transfer option.
    ''' </summary>
    Dim tbMPparametros As New DataTable("mp_parametros")

    ''' <summary>
    ''' The order matters: button visibility is set first, then the data is loaded, and only after
    ''' that can transferencia_multipla override the visibility using the computed stock.
    ''' </summary>
    Private Sub frmMP_PedidoLojaAtendimento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hidden by default; transferencia_multipla is the only code that shows it.
        navTransferenciaMultipla.Visible = False

        ' frmMP_Pedidos_1 allows single selection, while _2 and _3 allow only redirection; any
        ' other caller name keeps the designer visibility.
        Select Case VariaveisPublicas.stMarketPlace.nomeform
            Case "frmMP_Pedidos_1"
                navSelecionar.Visible = True
                navRedirecionar.Visible = False
            Case "frmMP_Pedidos_2"
                navSelecionar.Visible = False
                navRedirecionar.Visible = True
            Case "frmMP_Pedidos_3"
                navSelecionar.Visible = False
                navRedirecionar.Visible = True
        End Select

        ' The Columns.Count guard lets Load run again on the same instance without adding the
        ' columns twice, which DataTable would reject as a duplicate name.
        If tbEstoqueTotal.Columns.Count = 0 Then
            tbEstoqueTotal.Columns.Add("cod_produto", GetType(Integer))
            tbEstoqueTotal.Columns.Add("qtdtotal", GetType(Integer))
        Else
            tbEstoqueTotal.Rows.Clear()
        End If

        ' Rows need no clearing here because carrega_dataset clears tbExibe before refilling it.
        If tbExibe.Columns.Count = 0 Then
            tbExibe.Columns.Add("cod_produto", GetType(Integer))
            tbExibe.Columns.Add("sku", GetType(String))
            tbExibe.Columns.Add("descricao", GetType(String))
            tbExibe.Columns.Add("qtd", GetType(Integer))
            tbExibe.Columns.Add("cornet", GetType(String))
            tbExibe.Columns.Add("tamanhonet", GetType(String))
        End If

        ' If loading fails the form is disposed, and Exit Sub keeps the code below from touching
        ' disposed controls.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        Else
            popular_estoque()
        End If

        ' The multiple-transfer check applies only in advanced marketplace mode and only for the
        ' single-selection caller.
        If VariaveisPublicas.stMarketPlace.marketplaceavancado Then
            If VariaveisPublicas.stMarketPlace.nomeform = "frmMP_Pedidos_1" Then
                transferencia_multipla()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the order lines and the product list, then fetches five tables from the server;
    ''' returns False after showing an error if a call throws or any table is empty.
    ''' </summary>
    Function carrega_dataset() As Boolean

        ' The two DsMarketplace tables must start empty: popular_estoque addresses
        ' loja_estoque_pai by its loop counter, so leftover rows would shift every store.
        tbLoja.Rows.Clear()
        tbEstoque.Rows.Clear()
        tbEstoquePendente.Rows.Clear()
        tbExibe.Rows.Clear()
        tbMPparametros.Rows.Clear()

        DsMarketplace.loja_estoque_pai.Rows.Clear()
        DsMarketplace.loja_estoque_filho.Rows.Clear()

        ' tbEnvio carries only product codes and is sent to both stock services to limit their
        ' result to the items of this order.
        Dim tbEnvio As New DataTable("envio") : Dim n As Integer

        tbEnvio.Columns.Add("cod_produto", GetType(Integer))

        Select Case VariaveisPublicas.stMarketPlace.nomeform
            ' For the picking caller, every row of its mp_pedidoitem is taken without a cod_pedido
            ' filter, and the description is read from descricao_item.
            Case "frmMP_Pedidos_3"

                For n = 0 To frm_MP_Picking.dsTabelas.Tables("mp_pedidoitem").Rows.Count - 1
                    Dim row As DataRow = frm_MP_Picking.dsTabelas.Tables("mp_pedidoitem").Rows(n)

                    tbEnvio.Rows.Add()
                    tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("cod_produto") = row.Item("cod_produto")

                    tbExibe.Rows.Add()
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("cod_produto") = row.Item("cod_produto")
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("sku") = row.Item("sku")
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("descricao") = row.Item("descricao_item")
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("qtd") = row.Item("qtd")
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("cornet") = row.Item("cornet")
                    tbExibe.Rows(tbExibe.Rows.Count - 1).Item("tamanhonet") = row.Item("tamanhonet")
                Next
            Case Else
                For n = 0 To frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Rows.Count - 1
                    Dim row As DataRow = frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Rows(n)
                    ' Only lines whose cod_pedido equals stMarketPlace.codpedido are copied from
                    ' the orders form's item table.
                    If row.Item("cod_pedido") = VariaveisPublicas.stMarketPlace.codpedido Then

                        tbEnvio.Rows.Add()
                        tbEnvio.Rows(tbEnvio.Rows.Count - 1).Item("cod_produto") = row.Item("cod_produto")

                        tbExibe.Rows.Add()
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("cod_produto") = row.Item("cod_produto")
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("sku") = row.Item("sku")
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("descricao") = row.Item("descricao")
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("qtd") = row.Item("qtd")
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("cornet") = row.Item("cornet")
                        tbExibe.Rows(tbExibe.Rows.Count - 1).Item("tamanhonet") = row.Item("tamanhonet")
                    End If
                Next
        End Select

        ' These six tables describe a SELECT for select_tabelas_padrao_unica: the loja fields
        ' below, filtered on ativo = True and ordered by fantasia.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(campos, "loja", "codigo")
        tabelas_SELECT_inserircampos(campos, "loja", "fantasia")
        tabelas_SELECT_inserircampos(campos, "loja", "siglaloja")
        tabelas_SELECT_inserircampos(campos, "loja", "fonesmsmp1")
        tabelas_SELECT_inserircampos(campos, "loja", "fonesmsmp2")
        tabelas_SELECT_inserirwhere(where, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(order, "loja", "fantasia")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly, while any other type uses the SOAP
            ' client from criar_obj_web(0); both branches fetch the same five tables.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbEstoque = WebServiceLocal.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = WebServiceLocal.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbLoja = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, group)
                tbCBParametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                tbMPparametros = WebServiceLocal.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "bloqueioavancado", "codigo", "")
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbLoja = servico.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, group)
                tbEstoque = servico.frmMP_EstoqueParaPedido(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbEstoquePendente = servico.frmMP_EstoqueParaPedidoPendente(VariaveisPublicas.wn_wregcliente, tbEnvio)
                tbCBParametros = servico.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "cb_parametros", "usuario,senha,enviosmslocal", "codigo", "")
                tbMPparametros = servico.carrega_cadastro_padrao_campos(VariaveisPublicas.wn_wregcliente, "mp_parametros", "bloqueioavancado", "codigo", "")
            End If
            ' The wait indicator is closed on the success path here and in the Catch block on
            ' failure.
            fechar_aguardando()

            ' Or evaluates every tb_Vazia call; one empty table is enough to stop the form from
            ' opening.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbCBParametros) Or tb_Vazia(tbEstoque) Or tb_Vazia(tbEstoquePendente) Or tb_Vazia(tbMPparametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Moves an order that already has a store to another store, refusing the current store and
    ''' stores that cannot cover the order, and closes only after the server accepts.
    ''' </summary>
    Private Sub navRedirecionar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRedirecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        Dim ln_codlojaatual As Integer = 0
        Dim ln_codstatusantigo As Integer = 0

        Select Case VariaveisPublicas.stMarketPlace.nomeform
            Case "frmMP_Pedidos_3"
                ' The picking form holds a single order, so row 0 of its mp_pedido is the one
                ' being redirected.
                ln_codlojaatual = frm_MP_Picking.dsTabelas.Tables("mp_pedido").Rows(0).Item("cod_loja")
                ln_codstatusantigo = frm_MP_Picking.dsTabelas.Tables("mp_pedido").Rows(0).Item("cod_status")
            Case Else
                ' For the orders form, the order row is found with wn_linhadev on that form's
                ' GridView1.
                ln_codlojaatual = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("cod_loja")
                ln_codstatusantigo = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("cod_status")
        End Select

        Dim ln_codloja As Integer = 0
        Dim lc_fantasia As String = ""

        ' The chosen store is the loja_estoque_pai row given by wn_linhadev on this form's grid.
        Dim row As DataRow = DsMarketplace.loja_estoque_pai.Rows(wn_linhadev(GridView1))

        ln_codloja = row.Item("cod_loja")
        lc_fantasia = row.Item("fantasia")

        If ln_codloja = ln_codlojaatual Then
            mensagem("Atenção!", "A mesma loja não pode ser escolhida para o redirecionamento.")
            Exit Sub
        End If

        ' "-" is the marker popular_estoque leaves on stores that lack stock for at least one
        ' order line.
        If DsMarketplace.loja_estoque_pai.Rows(wn_linhadev(GridView1)).Item("obs") = "-" Then
            mensagem("Atenção!", "Loja não tem estoque disponível para atender o pedido.")
            Exit Sub
        End If

        If confirma("Redirecionar", "Confirma o redirecionamento para a loja " & lc_fantasia & " ?") = False Then Exit Sub

        ' vf_webservice becomes False only when the call throws; a refusal from the server arrives
        ' as vf/mensagem in row 0 of tbRetorno.
        Dim vf_webservice As Boolean = True : Dim tbRetorno As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.frmMP_Auto_RevogarPedidoConfirmadoEmitido(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, VariaveisPublicas.stUsuario.codigo, ln_codlojaatual, ln_codloja, ln_codstatusantigo)
            Catch ex As Exception
                vf_webservice = False
            Finally
            End Try
        Else
            Try
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbRetorno = servico.frmMP_Auto_RevogarPedidoConfirmadoEmitido(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, VariaveisPublicas.stUsuario.codigo, ln_codlojaatual, ln_codloja, ln_codstatusantigo)
            Catch ex As Exception
                vf_webservice = False
            Finally
            End Try
        End If

        If vf_webservice = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' Reads row 0 directly, so the service is expected to return at least one row.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        ' The picking caller receives the new store through stPicking flags, while the orders form
        ' has its row's store columns updated; cod_status is not changed in either case.
        If VariaveisPublicas.stMarketPlace.nomeform = "frmMP_Pedidos_3" Then
            VariaveisPublicas.stPicking.confirmaredirecionamento = True
            VariaveisPublicas.stPicking.lojaredirecionamento = ln_codloja
        Else
            With frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
                .Item("cod_loja") = ln_codloja
                .Item("cod_lojadestino") = ln_codloja
                .Item("cod_lojaacao") = ln_codloja
            End With
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Builds one master row per store in tbLoja order with one detail row per order line, computes
    ''' usable stock, marks each store, and finally feeds tbEstoqueTotal.
    ''' </summary>
    Public Function popular_estoque() As Boolean
        Dim n As Integer
        For n = 0 To tbLoja.Rows.Count - 1
            DsMarketplace.loja_estoque_pai.Rows.Add()
            ' Rows(n) matches the row just added only because loja_estoque_pai was cleared in
            ' carrega_dataset.
            With DsMarketplace.loja_estoque_pai.Rows(n)
                .Item("cod_loja") = tbLoja.Rows(n).Item("codigo")
                .Item("fantasia") = tbLoja.Rows(n).Item("fantasia")
                ' Placeholder that the third loop below replaces.
                .Item("obs") = "-" ' AGUARDANDO ATUALIZAÇÃO
            End With

            popular_produto_por_loja(tbLoja.Rows(n).Item("codigo"))

        Next

        '--- Verificação do estoque disponivel das lojas 

        For n = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            With DsMarketplace.loja_estoque_filho.Rows(n)
                ' Usable stock is stock minus pending; for example, qtdinicial 10 and qtdpendente
                ' 3 give qtdestoque 7, and pending above stock gives a negative value.
                .Item("qtdinicial") = retorna_estoque_produto_loja(.Item("cod_loja"), .Item("cod_produto"))
                .Item("qtdpendente") = retorna_estoque_produto_loja_pendente(.Item("cod_loja"), .Item("cod_produto"))
                .Item("qtdestoque") = .Item("qtdinicial") - .Item("qtdpendente")
            End With
        Next

        For n = 0 To DsMarketplace.loja_estoque_pai.Rows.Count - 1
            With DsMarketplace.loja_estoque_pai.Rows(n)
                ' This must run after the loop above, because retorna_possibilidade_atendimento
                ' compares qtdestoque, which is only set there.
                .Item("obs") = retorna_possibilidade_atendimento(.Item("cod_loja"))
            End With
        Next

        '--- Preenchimento do Estoque Total a partir da tabela 'loja_estoque_filho'.

        For n = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            With DsMarketplace.loja_estoque_filho.Rows(n)
                ' Called once per detail row with that row's product code and the whole detail
                ' table, so a product is passed once for each store.
                automatizacao_status.preencher_tabela_estoque_total(.Item("cod_produto"), DsMarketplace.loja_estoque_filho, tbEstoqueTotal)
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Adds one loja_estoque_filho row for each tbExibe line, tagged with wn_codloja; the line's
    ''' qtd becomes qtdvenda, and repeated product lines stay separate rows.
    ''' </summary>
    Public Function popular_produto_por_loja(ByVal wn_codloja As Integer) As Boolean
        Dim n As Integer
        For n = 0 To tbExibe.Rows.Count - 1
            DsMarketplace.loja_estoque_filho.Rows.Add()
            With DsMarketplace.loja_estoque_filho.Rows(DsMarketplace.loja_estoque_filho.Rows.Count - 1)
                .Item("cod_loja") = wn_codloja
                .Item("cod_produto") = tbExibe.Rows(n).Item("cod_produto")
                .Item("sku") = tbExibe.Rows(n).Item("sku")
                .Item("descricao") = tbExibe.Rows(n).Item("descricao")
                .Item("qtdvenda") = tbExibe.Rows(n).Item("qtd")
                .Item("cornet") = tbExibe.Rows(n).Item("cornet")
                .Item("tamanhonet") = tbExibe.Rows(n).Item("tamanhonet")
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns qtdtotal from the first tbEstoque row that matches the store and product and has a
    ''' positive qtdtotal; if there is no such row, it returns 0.
    ''' </summary>
    Public Function retorna_estoque_produto_loja(ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer) As Integer
        Dim ln_qtd As Integer = 0 : Dim n As Integer
        For n = 0 To tbEstoque.Rows.Count - 1
            With tbEstoque.Rows(n)
                If .Item("cod_loja") = wn_codloja And .Item("cod_produto") = wn_codproduto Then
                    If .Item("qtdtotal") > 0 Then
                        ln_qtd = .Item("qtdtotal")
                        Exit For
                    End If
                End If
            End With
        Next
        Return ln_qtd
    End Function

    ''' <summary>
    ''' Same search as retorna_estoque_produto_loja, but over tbEstoquePendente; returns 0 when
    ''' nothing positive matches.
    ''' </summary>
    Public Function retorna_estoque_produto_loja_pendente(ByVal wn_codloja As Integer, ByVal wn_codproduto As Integer) As Integer
        Dim ln_qtd As Integer = 0 : Dim n As Integer
        For n = 0 To tbEstoquePendente.Rows.Count - 1
            With tbEstoquePendente.Rows(n)
                If .Item("cod_loja") = wn_codloja And .Item("cod_produto") = wn_codproduto Then
                    If .Item("qtdtotal") > 0 Then
                        ln_qtd = .Item("qtdtotal")
                        Exit For
                    End If
                End If
            End With
        Next
        Return ln_qtd
    End Function

    ''' <summary>
    ''' Returns "ESTOQUE OK" only if no detail row of the store has qtdestoque below qtdvenda; for
    ''' example, needing 5 with 4 usable gives "-". A store without detail rows gets "ESTOQUE OK".
    ''' </summary>
    Public Function retorna_possibilidade_atendimento(ByVal wn_codloja As Integer) As String
        retorna_possibilidade_atendimento = "-"
        Dim n As Integer : Dim vf As Boolean = True
        For n = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            With DsMarketplace.loja_estoque_filho.Rows(n)
                If .Item("cod_loja") = wn_codloja Then
                    If .Item("qtdestoque") < .Item("qtdvenda") Then
                        vf = False : Exit For
                    End If
                End If
            End With
        Next
        If vf Then retorna_possibilidade_atendimento = "ESTOQUE OK"
    End Function

    Private Sub navExpandir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExpandir.LinkClicked
        expandir_contrair(1)
    End Sub

    Private Sub navContrair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContrair.LinkClicked
        expandir_contrair(2)
    End Sub

    ''' <summary>
    ''' 1 expands every master row of GridView1, and any other value collapses them.
    ''' </summary>
    Public Function expandir_contrair(ByVal wn_tipo As Integer) As Boolean
        Dim n As Integer
        For n = 0 To GridView1.RowCount - 1
            If wn_tipo = 1 Then
                GridView1.ExpandMasterRow(n)
            Else
                GridView1.CollapseMasterRow(n)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Closes without any server call or change to the caller.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks whether all stores together can cover the order: each order line's qtd is compared
    ''' with that product's usable stock summed over the stores. For example, needing 5 with stores
    ''' holding 3 and 2 passes, while a negative usable stock lowers the sum.
    ''' </summary>
    Public Function verificar_capacidade_atendimento_multiplo() As Boolean
        Dim vf As Boolean = True
        Dim n As Integer : Dim ln_qtditem As Integer
        For n = 0 To tbExibe.Rows.Count - 1
            With tbExibe.Rows(n)
                ln_qtditem = retorna_soma_qtd_item(.Item("cod_produto"))
                If .Item("qtd") > ln_qtditem Then
                    vf = False : Exit For
                End If
            End With
        Next
        verificar_capacidade_atendimento_multiplo = vf
    End Function

    ''' <summary>
    ''' Adds qtdestoque over the detail rows of every store for the given product; returns 0 when
    ''' the product has no rows.
    ''' </summary>
    Public Function retorna_soma_qtd_item(ByVal wn_codproduto As Integer) As Integer
        Dim ln_qtd As Integer = 0 : Dim n As Integer
        For n = 0 To DsMarketplace.loja_estoque_filho.Rows.Count - 1
            With DsMarketplace.loja_estoque_filho.Rows(n)
                If .Item("cod_produto") = wn_codproduto Then
                    ln_qtd += .Item("qtdestoque")
                End If
            End With
        Next
        Return ln_qtd
    End Function

    Public Function transferencia_multipla() As Boolean
        Dim n As Integer
        Dim vf As Boolean = True
        ' vf stays True only if no store is marked as able to serve alone.
        For n = 0 To DsMarketplace.loja_estoque_pai.Rows.Count - 1
            With DsMarketplace.loja_estoque_pai.Rows(n)
                If .Item("obs") <> "-" Then
                    vf = False : Exit For
                End If
            End With
        Next

        If vf Then
            ' This point is reached only when every store is "-". Single selection is then hidden,
            ' and the multiple-transfer button is shown if all stores together cover the order.
            navSelecionar.Visible = False
            vf = verificar_capacidade_atendimento_multiplo()
        End If

        ' The button appears only when both checks passed; otherwise it stays hidden as set in
        ' Load.
        If vf Then
            navTransferenciaMultipla.Visible = True
        End If


        Return True
    End Function

    ''' <summary>
    ''' Sends the order-confirmation SMS with the credentials from cb_parametros row 0, returning
    ''' False without sending if the table or either credential is empty.
    ''' </summary>
    Public Function enviar_sms_aviso(ByVal wc_fone As String) As Boolean
        If tbCBParametros.Columns.Count = 0 Then
            Return False
        End If

        If tbCBParametros.Rows.Count = 0 Then
            Return False
        End If

        Dim wc_usuario As String = "" : Dim wc_senha As String = ""

        With tbCBParametros.Rows(0)
            If IsDBNull(.Item("usuario")) = False Then wc_usuario = Trim(.Item("usuario"))
            If IsDBNull(.Item("senha")) = False Then wc_senha = Trim(.Item("senha"))
        End With

        If wc_usuario = "" Or wc_senha = "" Then
            Return False
        End If

        ' enviosmslocal is read without a DBNull check and passed unchanged to
        ' RotinasWeb.enviarSMS.
        Dim vf_enviarwebservice As Boolean = tbCBParametros.Rows(0).Item("enviosmslocal")
        VariaveisPublicas.stSMS.usuario = wc_usuario
        VariaveisPublicas.stSMS.senha = wc_senha
        VariaveisPublicas.stSMS.fone = wc_fone
        ' The message and credentials reach enviarSMS through VariaveisPublicas.stSMS, so these
        ' fields must be set before the call.
        VariaveisPublicas.stSMS.mensagem = "Pedido do Marketplace numero " & VariaveisPublicas.stMarketPlace.codpedido & " precisa da sua confirmacao."

        Dim wc_retorno As String = RotinasWeb.enviarSMS(vf_enviarwebservice)

        ' The message is logged only when the return code is "000"; the function returns True once
        ' a send was attempted, whatever code came back.
        If wc_retorno = "000" Then
            registrar_mensagem_marketplace(wc_fone)
        End If
        Return True

    End Function

    ''' <summary>
    ''' Records a sent SMS as a cb_mensagem insert holding the current date, the time, the phone
    ''' number and msgextra, and returns False if the call throws or the server reports failure.
    ''' </summary>
    Public Function registrar_mensagem_marketplace(ByVal wc_fone As String) As Boolean

        ' wc_hora joins hour, minute and second with colons, each passed through strzeron with
        ' width 2.
        Dim wc_hora As String = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        '-------- MARKETPLACE
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "insert", "cb_mensagem", "", 0)
        tabelas_IUD_inserircampo(campos, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hora, 0, False)
        tabelas_IUD_inserircampo(campos, "cb_mensagem", "celmensagem", "String", 0, Today, wc_fone, 0, True)
        tabelas_IUD_inserircampo(campos, "cb_mensagem", "msgextra", "Int", 3, Today, "", 0, True)

        Dim vf_retorno As Boolean = True : Dim tbRetorno As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                tbRetorno = servico.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                vf_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Both failure paths return False quietly; no message is shown to the user.
        If vf_retorno = False Then
            Return False
        End If

        If tbRetorno.Rows(0).Item("vf") = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' The form closes only on success, so after a refusal or cancel the operator can choose
    ''' another store.
    ''' </summary>
    Private Sub navSelecionar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_loja_atendimento() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-clicking acts only while the select button is visible, so it does nothing for
        ' redirect callers or after transferencia_multipla hides that button.
        If navSelecionar.Visible = False Then Exit Sub

        If selecionar_loja_atendimento() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Handles the single-selection flow: it checks the store, asks frmMP_PedidoDirecionamento how
    ''' to direct the order, confirms with the user, calls the server, updates the caller's order
    ''' row, sends SMS and, in advanced mode, registers the rotation.
    ''' </summary>
    Public Function selecionar_loja_atendimento() As Boolean
        If linha_valida(GridView1) = False Then Return False

        If DsMarketplace.loja_estoque_pai.Rows(wn_linhadev(GridView1)).Item("obs") = "-" Then
            mensagem("Atenção!", "Loja não tem estoque disponível para atender o pedido.")
            Return False
        End If

        ' The current status is read from the orders form, because this path is reachable only
        ' when that form is the caller.
        Dim ln_cod_pedidostatus As Integer = frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1)).Item("cod_status")
        Dim ln_statusnovo As Integer = 0 : Dim ln_codloja As Integer = 0 : Dim lc_fantasia As String = ""

        Dim row As DataRow = DsMarketplace.loja_estoque_pai.Rows(wn_linhadev(GridView1))

        ln_codloja = row.Item("cod_loja")
        lc_fantasia = row.Item("fantasia")

        ' The flag is reset before the dialog opens, so closing the dialog without confirming
        ' counts as a cancel; lojanaoescolher passes the chosen store to the dialog.
        VariaveisPublicas.stMarketPlace.confirmadirecionamento = False
        VariaveisPublicas.stMarketPlace.lojanaoescolher = ln_codloja

        frmMP_PedidoDirecionamento.ShowDialog()
        If VariaveisPublicas.stMarketPlace.confirmadirecionamento = False Then Return False

        Dim lc_observacao As String = "" : Dim vf_transferencia As Boolean = False : Dim lc_pergunta As String = ""

        ' Option 1 sets status 4 to serve from the chosen store; options 2 and 3 set status 5 and
        ' create a transfer, to the virtual store or to fantasiadirecionamento. Any other value
        ' leaves status 0 and an empty question.
        Select Case VariaveisPublicas.stMarketPlace.optdirecionamento
            Case 1
                ln_statusnovo = 4
                lc_pergunta = "Confirma atendimento do pedido por " & lc_fantasia & " ?"

                lc_observacao = "ATENDIMENTO POR " & lc_fantasia
                vf_transferencia = False

            Case 2
                ln_statusnovo = 5
                lc_pergunta = "Confirma transferência de " & lc_fantasia & " para Loja Virtual ?"

                lc_observacao = "TRANSFERENCIA DE " & lc_fantasia & " PARA LOJA VIRTUAL"
                vf_transferencia = True

            Case 3
                ln_statusnovo = 5
                lc_pergunta = "Confirma transferência de " & lc_fantasia & " para " & VariaveisPublicas.stMarketPlace.fantasiadirecionamento & " ?"

                lc_observacao = "TRANSFERENCIA DE " & lc_fantasia & " PARA " & VariaveisPublicas.stMarketPlace.fantasiadirecionamento
                vf_transferencia = True

        End Select

        If confirma("Direcionar", lc_pergunta) = False Then Return False

        Dim cabec As New DataTable("cabec") : Dim item As New DataTable("item")

        ' A transfer needs a header row (out store, in store, total quantity) and one item row per
        ' order line; a plain service sends no tables.
        If vf_transferencia Then
            cabec.Columns.Add("cod_lojasaida", GetType(Integer))
            cabec.Columns.Add("cod_lojaentrada", GetType(Integer))
            cabec.Columns.Add("qtde_total", GetType(Integer))

            item.Columns.Add("chave", GetType(Integer))
            item.Columns.Add("cod_produto", GetType(Integer))
            item.Columns.Add("qtde_original", GetType(Integer))

            Dim z As Integer : Dim ln_qtdtotal As Integer = 0
            For z = 0 To frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Rows.Count - 1
                Dim r As DataRow = frmMP_Pedidos.dsPedido.Tables("mp_pedidoitem").Rows(z)
                If r.Item("cod_pedido") = VariaveisPublicas.stMarketPlace.codpedido Then
                    item.Rows.Add()
                    item.Rows(item.Rows.Count - 1).Item("cod_produto") = r.Item("cod_produto")
                    item.Rows(item.Rows.Count - 1).Item("qtde_original") = r.Item("qtd")
                    ' The total is summed over the current order's lines; for example, lines of 2
                    ' and 3 give qtde_total 5.
                    ln_qtdtotal += r.Item("qtd")
                End If
            Next

            cabec.Rows.Add()
            cabec.Rows(cabec.Rows.Count - 1).Item("cod_lojasaida") = ln_codloja
            cabec.Rows(cabec.Rows.Count - 1).Item("cod_lojaentrada") = VariaveisPublicas.stMarketPlace.lojadirecionamento
            cabec.Rows(cabec.Rows.Count - 1).Item("qtde_total") = ln_qtdtotal
        End If

        Dim vf_webservice As Boolean = True : Dim tbRetorno As New DataTable

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' A transfer calls frmMP_AceitarGerarTransferencia with the two tables; otherwise
                ' frmMP_PedidoMudaStatus gets the chosen store twice and lojadirecionamento as
                ' destination.
                If vf_transferencia Then
                    tbRetorno = WebServiceLocal.frmMP_AceitarGerarTransferencia(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, ln_cod_pedidostatus, ln_statusnovo, VariaveisPublicas.stUsuario.codigo, lc_observacao, cabec, item)
                Else
                    tbRetorno = WebServiceLocal.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, ln_cod_pedidostatus, ln_statusnovo, VariaveisPublicas.stUsuario.codigo, ln_codloja, lc_observacao, VariaveisPublicas.stMarketPlace.lojadirecionamento, ln_codloja)
                End If
            Catch ex As Exception
                vf_webservice = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = criar_obj_web(0)
                If vf_transferencia Then
                    tbRetorno = servico.frmMP_AceitarGerarTransferencia(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, ln_cod_pedidostatus, ln_statusnovo, VariaveisPublicas.stUsuario.codigo, lc_observacao, cabec, item)
                Else
                    tbRetorno = servico.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, ln_cod_pedidostatus, ln_statusnovo, VariaveisPublicas.stUsuario.codigo, ln_codloja, lc_observacao, VariaveisPublicas.stMarketPlace.lojadirecionamento, ln_codloja)
                End If
            Catch ex As Exception
                vf_webservice = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vf_webservice = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' Row 0 of tbRetorno carries the server verdict; the caller is updated only after vf is
        ' True.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Return False
        End If

        ' Mirrors the accepted change into the caller's order row so its grid shows the new status
        ' and stores without reloading.
        With frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
            .Item("cod_status") = ln_statusnovo
            .Item("cod_loja") = ln_codloja
            .Item("cod_lojadestino") = VariaveisPublicas.stMarketPlace.lojadirecionamento
            .Item("cod_lojaacao") = ln_codloja
        End With

        ' The SMS goes to the destination store (lojadirecionamento), whose phones are looked up
        ' in tbLoja.
        Dim wc_foneenvio1 As String = find_dataset(tbLoja, "codigo", "fonesmsmp1", VariaveisPublicas.stMarketPlace.lojadirecionamento)
        Dim wc_foneenvio2 As String = find_dataset(tbLoja, "codigo", "fonesmsmp2", VariaveisPublicas.stMarketPlace.lojadirecionamento)

        wc_foneenvio1 = Trim(wc_foneenvio1)
        wc_foneenvio2 = Trim(wc_foneenvio2)

        If wc_foneenvio1 <> "" Then
            ' SMS errors are swallowed so that a failed notice never undoes an order change
            ' already saved on the server.
            Try
                enviar_sms_aviso(wc_foneenvio1)
            Catch ex As Exception
            End Try
        End If

        If wc_foneenvio2 <> "" Then
            Try
                enviar_sms_aviso(wc_foneenvio2)
            Catch ex As Exception
            End Try
        End If

        ' In advanced mode the chosen store is passed as origin for option 1 or as transfer store
        ' for options 2 and 3; the other argument stays 0.
        If VariaveisPublicas.stMarketPlace.marketplaceavancado Then
            Dim ln_codlojaorigem As Integer = 0 : Dim ln_codloja_transferencia As Integer = 0
            Select Case VariaveisPublicas.stMarketPlace.optdirecionamento
                Case 1
                    ln_codlojaorigem = ln_codloja
                Case 2
                    ln_codloja_transferencia = ln_codloja
                Case 3
                    ln_codloja_transferencia = ln_codloja
            End Select
            automatizacao_status.mp_registrar_rodizio(VariaveisPublicas.stMarketPlace.codpedido, ln_codlojaorigem, ln_codloja_transferencia, tbEstoqueTotal)
        End If

        Return True
    End Function

    Private Sub navTransferenciaMultipla_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTransferenciaMultipla.LinkClicked
        ' tbMPparametros has at least one row here, since carrega_dataset refuses to open the form
        ' when it is empty.
        If tbMPparametros.Rows(0).Item("bloqueioavancado") = True Then
            mensagem("Atenção!", "Opção não disponível")
            Exit Sub
        End If

        ' The flag is reset so that only an explicit confirmation in frmMP_TransferenciaMultipla
        ' sets the caller's order to status 5 and closes this form.
        VariaveisPublicas.stMarketPlace.confirmatransferenciamultipla = False
        frmMP_TransferenciaMultipla.ShowDialog()
        If VariaveisPublicas.stMarketPlace.confirmatransferenciamultipla Then
            With frmMP_Pedidos.dsPedido.Tables("mp_pedido").Rows(wn_linhadev(frmMP_Pedidos.GridView1))
                .Item("cod_status") = 5
            End With
            Me.Dispose()
        End If
    End Sub

End Class
