' Copies an existing purchase order into a new one. On load it fetches the source order header,
' its items joined with each model's genre and category, the order's models, the payment methods,
' the parameters and a new order number. It uses the local web service when wc_tipoacesso is "D"
' and a SOAP client otherwise, then resets the header row to an unsaved order. Saving trims and
' checks the number, asks for confirmation, derives the delivery window, zeroes received
' quantities on a copy of the items and sends it all to frmPedidoCompra_salvar. On success
' stPedido.codigo receives the returned codigo and stPedido.confirma becomes True.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class frmCopiaPedido

    Dim tbPedcompra As New DataTable
    Dim tbPedcompra_item As New DataTable
    Dim tbModelo As New DataTable
    Dim tbFormapagto As New DataTable
    Dim tbParametros As New DataTable
    ''' <summary>
    ''' Filled by novo_numero_pedido during loading and written into the header's codigopedido in
    ''' the Load handler.
    ''' </summary>
    Dim wc_novonumeropedido As String = ""

    Private Sub frmCopiaPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dtPrevisao As Date

        LabelControl1.Text = stFornecedor.fantasia
        LabelControl2.Text = stPedido.codigopedido

        ' On failure the form is disposed without touching tbPedcompra.Rows(0), which may not
        ' exist when the load failed.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else

            dtPrevisao = Today.AddMonths(1)

            ' Only the first header row is edited; the header is loaded by its codigo, the source
            ' order's key.
            With tbPedcompra.Rows(0)

                ' A codigo of 0 is what makes salvar_pedido run the duplicate-number check before
                ' saving.
                .Item("codigo") = 0
                .Item("recebido") = 0
                ' Nothing of the copy has been received yet, so the open balance equals the full
                ' ordered quantity.
                .Item("saldo") = .Item("qtde")
                .Item("usuario") = stUsuario.codigo
                .Item("dtemissao") = Today
                .Item("dtentrega") = dtPrevisao
                ' The starting status comes from the first parameters row, which loading requires
                ' to be non-empty.
                .Item("cod_status") = tbParametros.Rows(0).Item("StatusInicialPedCompra")
                .Item("codigopedido") = wc_novonumeropedido
                .Item("cod_statusrecebe") = 1


                ButtonEdit1.Text = exibe_bonificacao(.Item("desc1"), .Item("desc2"), .Item("desc3"), .Item("desc4"), .Item("desc5"))

            End With

            ' Marks the reset values as the rows' original values, so the header is no longer in a
            ' modified state.
            tbPedcompra.AcceptChanges()

        End If


    End Sub


    Function carrega_dataset() As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim joins As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim orders As New DataTable("order")
        Dim groups As New DataTable("group")

        ' The six descriptor tables are built here and filled below to describe one query: item
        ' rows of the source order, joined to modelo and ordered by codigo.
        tabelas_SELECT_criar(tabelas, campos, joins, wheres, orders, groups)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_item", "pedcompra_item", 0)  'tabela principal
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.*")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.cod_categoria")

        tabelas_SELECT_inserirjoin(joins, "pedcompra_item", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")

        ' Filters the items by cod_pedcompra equal to the source order's codigo, passed as an
        ' integer.
        tabelas_SELECT_inserirwhere(wheres, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(orders, "pedcompra_item", "codigo")

        tbPedcompra.Rows.Clear()
        tbPedcompra_item.Rows.Clear()
        tbFormapagto.Rows.Clear()
        tbParametros.Rows.Clear()

        Try

            exibir_aguardando()


            ' Both branches make the same five loads and request a new number; only the service
            ' object differs.
            If wc_tipoacesso = "D" Then
                tbPedcompra = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
                tbPedcompra_item = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
                tbModelo = WebServiceLocal.dsProduto_modelo_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbFormapagto = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "StatusInicialPedCompra", "codigo", "")

                wc_novonumeropedido = WebServiceLocal.novo_numero_pedido(wn_wregcliente)
            Else
                Dim WebServices As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServices = criar_obj_web(0)
                tbPedcompra = WebServices.carrega_cadastro_padrao_int(wn_wregcliente, "pedcompra", "codigo", "codigo", stPedido.codigo)
                tbPedcompra_item = WebServices.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, joins, orders, groups)
                tbModelo = WebServices.dsProduto_modelo_codpedcompra(wn_wregcliente, stPedido.codigo)
                tbFormapagto = WebServices.carrega_cadastro_padrao(wn_wregcliente, "formapagto", "descricao")
                tbParametros = WebServices.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "StatusInicialPedCompra", "codigo", "")

                wc_novonumeropedido = WebServices.novo_numero_pedido(wn_wregcliente)

            End If

            ' The wait indicator is closed on this path and in the Catch, so an exception does not
            ' leave it showing.
            fechar_aguardando()

            ' Uses Or, not OrElse, so every table is checked; any single empty result, including
            ' models or parameters, makes loading fail.
            If tb_Vazia(tbPedcompra) Or
            tb_Vazia(tbPedcompra_item) Or
            tb_Vazia(tbModelo) Or
            tb_Vazia(tbFormapagto) Or
            tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            PedcompraBindingSource.DataSource = tbPedcompra
            FormapagtoBindingSource.DataSource = tbFormapagto


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If salvar_pedido() Then
            Me.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Rejects a null or blank order number; the trimmed text is written back to TextEdit1 before
    ''' the blank test.
    ''' </summary>
    Function consiste_campos() As Boolean

        If IsDBNull(TextEdit1.Text) Then
            mensagem("Atenção!", "Informe o número do pedido.")
            Return False
        End If

        TextEdit1.Text = Trim(TextEdit1.Text)

        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe o número do pedido.")
            Return False
        End If

        Return True

    End Function
    Function salvar_pedido() As Boolean

        ' Commits pending editor changes into tbPedcompra so the number check and dates read the
        ' edited values.
        PedcompraBindingSource.EndEdit()

        If Not consiste_campos() Then
            Return False
        End If


        If Not confirma("Salvar", "Pode salvar pedido de compra ?") Then
            Return False
        End If

        ' The number check runs only when the copy's codigo is 0; otherwise saving goes ahead
        ' without it.
        If tbPedcompra.Rows(0).Item("codigo") = 0 Then

            Dim wb_verifica As Boolean = False
            Dim ws_verifica As String = ""
            '
            ' verificar se o NOVO número de pedido já foi cadastrado para este fornecedor
            '
            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    '
                    wb_verifica = WebServiceLocal.verifica_pedido_existe(wn_wregcliente, tbPedcompra.Rows(0).Item("codigopedido"))
                Else
                    Dim WebServices As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    WebServices = criar_obj_web(0)
                    wb_verifica = WebServices.verifica_pedido_existe(wn_wregcliente, tbPedcompra.Rows(0).Item("codigopedido"))
                End If
                fechar_aguardando()

                '
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try

            ' True means the service already has an order with this number, so saving stops.
            If wb_verifica = True Then
                mensagem("Atenção!", "Este número de pedido já foi utilizado.")
                Return False
            End If


        End If


        Dim dtDataEntrega As Date


        dtDataEntrega = tbPedcompra.Rows(0).Item("dtentrega")

        ' Example: dtentrega on day 10, spMinimo 3 and spMaximo 5 give dtminimo on day 7 and
        ' dtmaximo on day 15.
        tbPedcompra.Rows(0).Item("dtminimo") = dtDataEntrega.AddDays(spMinimo.Value * -1)
        tbPedcompra.Rows(0).Item("dtmaximo") = dtDataEntrega.AddDays(spMaximo.Value)

        tbPedcompra.AcceptChanges()

        Dim tbItens As New DataTable("itens")

        ' Working on a copy leaves tbPedcompra_item unchanged, so a failed save can be retried
        ' from the loaded items.
        tbItens = tbPedcompra_item.Copy

        Dim y As Integer

        For y = 0 To tbItens.Rows.Count - 1
            With tbItens.Rows(y)
                .Item("recebido") = 0
                ' Same reset as the header: each item starts with nothing received and its full
                ' quantity open.
                .Item("saldo") = .Item("qtde")
            End With
        Next

        tbItens.AcceptChanges()


        ' Stays True unless the save call throws; the Finally closes the wait indicator either
        ' way.
        Dim wb_execucao As Boolean = True
        Dim tbretorno As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                exibir_aguardando()
                tbretorno = WebServiceLocal.frmPedidoCompra_salvar(wn_wregcliente, tbPedcompra, tbItens, tbModelo, 0)
            Catch ex As Exception
                wb_execucao = False
            Finally
                fechar_aguardando()
            End Try

        Else

            Try
                exibir_aguardando()
                Dim WebServices As New LordaNor.webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServices = criar_obj_web(0)
                tbretorno = WebServices.frmPedidoCompra_salvar(wn_wregcliente, tbPedcompra, tbItens, tbModelo, 0)
            Catch ex As Exception
                wb_execucao = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If wb_execucao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A False vf means the server rejected the save; its mensagem column is shown to the user.
        If tbretorno.Rows(0).Item("vf") = False Then
            erro_comum(tbretorno.Rows(0).Item("mensagem"))
            Return False
        End If

        ' Stores the new order's key and sets confirma, leaving the saved order's codigo in
        ' stPedido after the form closes.
        stPedido.codigo = tbretorno.Rows(0).Item("codigo")
        stPedido.confirma = True

        Return True

    End Function
End Class
