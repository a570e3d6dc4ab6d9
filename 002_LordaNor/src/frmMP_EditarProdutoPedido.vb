''' <summary>
''' Loads a marketplace order's header and items from the server, either directly or through a SOAP
''' proxy. It lets the user pick replacement models through two modal dialogs, then sends the item
''' list back with recomputed product and order totals. Load depends on carrega_dataset succeeding,
''' and the form disposes itself if it does not. Three form-level states drive what Save does:
''' wl_alterou (whether the chooser dialog confirmed a change), wl_pedidovazio (the order had no
''' items) and wl_conistevalorsalvar (whether a returned value must be compared on save). When
''' nothing was changed, Save only closes the form without calling the server.
''' </summary>
Public Class frmMP_EditarProdutoPedido
    Public tbCabec As New DataTable
    Public tbItens As New DataTable
    ''' <summary>
    ''' Always ends up with one row holding vltotaldevolvido: the returned amount of the generating
    ''' order, or a zero row added when the order has none.
    ''' </summary>
    Dim tbValor As New DataTable
    ''' <summary>
    ''' Becomes True only when the chooser dialog reports a confirmed choice; Save and Cancel both
    ''' branch on it.
    ''' </summary>
    Dim wl_alterou As Boolean
    Public wl_pedidovazio As Boolean
    ''' <summary>
    ''' False only for an empty order whose returned amount is zero, which makes Save skip the
    ''' returned-value comparison.
    ''' </summary>
    Dim wl_conistevalorsalvar As Boolean

    Private Sub frmMP_EditarProdutoPedido_Load(sender As Object, e As EventArgs) Handles Me.Load
        wl_alterou = False
        wl_conistevalorsalvar = True

        ' On failure the form is disposed before any Rows(0) access below, which would fail on the
        ' empty tables.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        fraValor.Text = "Valor Atual dos Produtos"

        ' Safe to index row 0 here because carrega_dataset returns True only when tbCabec has
        ' rows.
        lblCliente.Text = tbCabec.Rows(0).Item("fnome")
        lblValor.Text = Format(tbCabec.Rows(0).Item("vlsubtotal"), "n2")

        ' An empty order has no grid row to replace, so the button becomes an include action
        ' instead.
        If tbItens.Rows.Count = 0 Then
            navAlterar.Caption = "Incluir"
            navAlterar.SmallImage = My.Resources.incluir
            wl_pedidovazio = True

            'se for pedido gerador, exibir valor devolvido para motivar saida do item
            If tbValor.Rows(0).Item("vltotaldevolvido") <> 0 Then
                ' For example, generating-order items of 2 × 15.00 to return show 30.00 here as
                ' the target value for the new items.
                fraValor.Text = "Valor Total Devolvido"
                lblValor.Text = Format(tbValor.Rows(0).Item("vltotaldevolvido"), "n2")
            Else
                'limpa para na saida, alterar nada
                wl_conistevalorsalvar = False
            End If
        Else
            navAlterar.Caption = "Alterar"
            navAlterar.SmallImage = My.Resources.alterar
            wl_pedidovazio = False
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when both item and header tables came back with rows; any exception is
    ''' shown and yields False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        'inicializar
        tbItens.Rows.Clear()
        tbCabec.Rows.Clear()
        tbValor.Rows.Clear()

        ' Stays 0 unless the header names a generating order.
        Dim xnPedidoGerador As Integer = 0

        Try
            exibir_aguardando()

            ' Both branches run the same three queries; "D" calls the local service object, any
            ' other value goes through the web proxy.
            If wc_tipoacesso = "D" Then 'conexao direta
                'itens
                tbItens = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem",
                                                                  "*", "codigo", "",
                                                                  "cod_pedido", stMarketPlace.codpedido)

                'cabecalho
                tbCabec = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido",
                                                                  "*", "codigo", "",
                                                                  "codigo", stMarketPlace.codpedido)

                'caso seja pedido de troca, buscar vlr devolvido
                If Not IsDBNull(tbCabec.Rows(0).Item("cod_pedgerador")) Then
                    xnPedidoGerador = tbCabec.Rows(0).Item("cod_pedgerador")

                    ' The aggregate returns a single row, and isnull makes it 0 when the
                    ' generating order has no items.
                    tbValor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem",
                                                                                 "isnull(sum(qtddevolver * preco),0) as vltotaldevolvido", "", "",
                                                                                 "cod_pedido", xnPedidoGerador)
                End If

            Else
                Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The proxy built on the line above is replaced by the one returned from
                ' criar_obj_web.
                proxy = criar_obj_web(0)

                'itens
                tbItens = proxy.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem",
                                                                   "*", "codigo", "",
                                                                   "cod_pedido", stMarketPlace.codpedido)


                'cabecalho
                tbCabec = proxy.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido",
                                                                   "*", "codigo", "",
                                                                   "codigo", stMarketPlace.codpedido)

                'caso seja pedido de troca, buscar vlr devolvido
                If Not IsDBNull(tbCabec.Rows(0).Item("cod_pedgerador")) Then
                    xnPedidoGerador = tbCabec.Rows(0).Item("cod_pedgerador")

                    tbValor = proxy.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedidoitem",
                                                                                 "isnull(sum(qtddevolver * preco),0) as vltotaldevolvido", "", "",
                                                                                 "cod_pedido", xnPedidoGerador)
                End If

            End If
            ' Closed before validation so the wait indicator is gone when an error message
            ' appears.
            fechar_aguardando()

            ' Either table being empty makes Load dispose the form.
            If tb_Vazia(tbItens) Or tb_Vazia(tbCabec) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            'caso nao seja devolucao no acumulador subtotal ficara zerado.
            If tbValor.Columns.Count = 0 Then
                ' Without a generating order tbValor was never filled and has no columns, so a
                ' zero row is built so Load and Save can read Rows(0) the same way.
                tbValor.Columns.Add("vltotaldevolvido", GetType(Single))
                tbValor.Rows.Add()
                tbValor.Rows(0).Item("vltotaldevolvido") = 0
            End If

            'usa bindingsource para facilitar adcao de modelo
            MppedidoitemBindingSource.DataSource = tbItens


            ' The grid now shows tbItens through the binding source.
            Return True
        Catch ex As Exception
            ' The wait indicator is also closed on the exception path, since the call before the
            ' error may have failed mid-load.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked

        If wl_alterou = True Then
            Dim xvSubTotal As Single
            ' Current product value is recomputed from the item rows, rounded to 2 decimals.
            xvSubTotal = verifica_subtotal()

            'verifica validade de valor do subtotal do pedido
            If wl_pedidovazio = False Then

                'calcular o valor do subtotal atual, comparando com o atual do pedido
                If Math.Round(tbCabec.Rows(0).Item("vlsubtotal"), 2) <> xvSubTotal Then
                    If Not confirma("Diveregência", "Valor do pedido será alterado, pois os preços dos novos produtos não são os mesmos do pedido." & vbCrLf &
                                                    "Deseja continuar ?") Then
                        Exit Sub
                    End If
                Else
                    'ja esta correto, nao ha ajuste
                    xvSubTotal = 0
                End If
            Else
                'pedido sem produtos, zerar o subtotal
                'caso o pedido seja troca, exibir advertencia do valor total bates com vl devolvido para ressarcir clientem sera tratado na CU
                If wl_conistevalorsalvar = True Then
                    ' Only for exchange orders with a returned value: the new items' subtotal is
                    ' compared to that value and the user may cancel.
                    If Math.Round(tbValor.Rows(0).Item("vltotaldevolvido"), 2) <> xvSubTotal Then
                        If Not confirma("Diveregência", "Valor do pedido de troca diferente do valor devolvido." & vbCrLf &
                                                        "Deseja continuar ?") Then
                            Exit Sub
                        End If
                    End If
                Else
                    'alterou pedido, regra de incluir produto sem devolucao
                    'CU ira maniuplar subtotal para valor zerado.
                End If
            End If


            ' A final confirmation is always asked before sending, whichever subtotal branch ran.
            If confirma("Salvar", "Confirma alterações no pedido ?") = False Then
                Exit Sub
            End If

            'total do pedido
            Dim xvProd As Single = xvSubTotal

            Dim xvFrete As Single = tbCabec.Rows(0).Item("vlfrete")
            Dim xvDesconto As Single = tbCabec.Rows(0).Item("vldesconto")
            Dim xvTotal As Single

            ' Example: product 120.00, freight 10.00, discount 5.00 gives 125.00. When the items'
            ' subtotal matched the header, xvProd was set to 0, so the total sent is 10.00 − 5.00
            ' = 5.00.
            xvTotal = xvProd + xvFrete - xvDesconto

            Dim wn As Integer
            ' Copies the nine fields the server call receives; row wn of tbEnv matches row wn of
            ' tbItens because rows are appended in the same order.
            Dim tbEnv As New DataTable("envio")
            tbEnv.Columns.Add("codigo", GetType(Integer))
            tbEnv.Columns.Add("cod_produto", GetType(Integer))
            tbEnv.Columns.Add("cod_modelo", GetType(Integer))
            tbEnv.Columns.Add("sku", GetType(String))
            tbEnv.Columns.Add("descricao", GetType(String))
            tbEnv.Columns.Add("qtd", GetType(Integer))
            tbEnv.Columns.Add("preco", GetType(Single))
            tbEnv.Columns.Add("cornet", GetType(String))
            tbEnv.Columns.Add("tamanhonet", GetType(String))

            For wn = 0 To tbItens.Rows.Count - 1
                Dim dr As DataRow
                dr = tbItens.Rows(wn)

                tbEnv.Rows.Add()

                tbEnv.Rows(wn).Item("codigo") = dr.Item("codigo")
                tbEnv.Rows(wn).Item("cod_produto") = dr.Item("cod_produto")
                tbEnv.Rows(wn).Item("cod_modelo") = dr.Item("cod_modelo")
                tbEnv.Rows(wn).Item("sku") = dr.Item("sku")
                tbEnv.Rows(wn).Item("descricao") = dr.Item("descricao")
                tbEnv.Rows(wn).Item("qtd") = dr.Item("qtd")
                tbEnv.Rows(wn).Item("preco") = dr.Item("preco")
                tbEnv.Rows(wn).Item("cornet") = dr.Item("cornet")
                tbEnv.Rows(wn).Item("tamanhonet") = dr.Item("tamanhonet")

                dr = Nothing
            Next

            ' Set to False only by an exception, which separates a connection failure from a
            ' rejection reported by the server.
            Dim wl_retorno As Boolean = True

            Dim tbRtn As New DataTable

            If wc_tipoacesso = "D" Then
                'direta
                Try
                    ' The wait indicator is closed in Finally whether the call succeeds or throws.
                    exibir_aguardando()
                    'salva os itens no servidor
                    tbRtn = WebServiceLocal.frmMP_CorrigirProdutoPedido(wn_wregcliente, xvProd, xvTotal, stMarketPlace.codpedido, tbEnv)
                Catch ex As Exception
                    wl_retorno = False
                Finally
                    fechar_aguardando()
                End Try
            Else
                'via filial ou matriz na internet
                Try
                    exibir_aguardando()
                    Dim proxy As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    proxy = criar_obj_web(0)

                    tbRtn = proxy.frmMP_CorrigirProdutoPedido(wn_wregcliente, xvProd, xvTotal, stMarketPlace.codpedido, tbEnv)
                Catch ex As Exception
                    wl_retorno = False
                Finally
                    fechar_aguardando()
                End Try
            End If


            If wl_retorno = False Then
                mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The server replies with a row whose vf flag marks success and whose mensagem
                ' holds the error text.
                If tbRtn.Rows(0).Item("vf") = False Then
                    erro_comum(tbRtn.Rows(0).Item("mensagem"))
                Else
                    'tudo certo
                    stMarketPlace.confirmaeditarproduto = True

                    ' The shared flag set just before this is the success signal left once the
                    ' form is gone.
                    Me.Dispose()
                End If
            End If


        Else
            ' Nothing was changed, so the form closes without any server call.
            Me.Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Sums qtd × preco over all item rows and rounds to 2 decimals, e.g. 3 × 9.99 + 1 × 5.50 =
    ''' 35.47; an empty table gives 0.
    ''' </summary>
    Function verifica_subtotal() As Single
        verifica_subtotal = 0

        Dim wn As Integer
        For wn = 0 To tbItens.Rows.Count - 1
            Dim dr As DataRow
            dr = tbItens.Rows(wn)

            ' The multiplication is late-bound on the Object values of the two columns.
            verifica_subtotal += dr.Item("qtd") * dr.Item("preco")

            dr = Nothing
        Next

        verifica_subtotal = Math.Round(verifica_subtotal, 2)
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Only a non-empty order needs a selected grid row to replace.
        If wl_pedidovazio = False Then
            'verificaçao antes de substituir modelo atual (nao existe no pedidovazio)
            If linha_valida(GridView2) = False Then
                Exit Sub
            End If
        End If

        ' The model list is opened in selection-only mode with supplier filter 0.
        With stModelo
            .confirma = False
            .botao_selecionar = True
            .so_botao_selecionar = True
            .cod_fornecedorfiltrar = 0
        End With

        frmModelos.ShowDialog()

        ' Cancelling the model list leaves the order untouched.
        If stModelo.confirma = False Then Exit Sub

        ' Both flags are reset so a value left over from an earlier run cannot mark this one as
        ' changed.
        stMarketPlace.confirmoueditaescolha = False
        stMarketPlace.confirmoueditadados = False

        frmMP_EditarProdutoPedidoEscolher.ShowDialog()

        ' Only a confirmed choice marks the order as changed; wl_alterou is never set back to
        ' False while the form is open.
        If stMarketPlace.confirmoueditaescolha = True Then wl_alterou = True
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked

        ' The discard prompt appears only when a confirmed change exists.
        If wl_alterou = True Then
            If confirma("Sair", "Deseja sair sem salvar alterações ?") = False Then
                Exit Sub
            End If
        End If

        Me.Dispose()
    End Sub

End Class
