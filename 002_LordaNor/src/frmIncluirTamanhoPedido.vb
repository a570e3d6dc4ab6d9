''' <summary>
''' Lets the user pick sizes (products) of the current model/color and stores, plus a quantity, and
''' submit them as new items of the current purchase order. On load, carrega_dataset describes two
''' SELECTs through the tabelas_SELECT_* helpers and fetches sizes and stores, either through
''' WebServiceLocal when wc_tipoacesso is "D" or through a SOAP client. Both result tables carry an
''' ok bit column that starts at 0 and is bound to the grids. The include button checks the checked
''' pairs against frmPedidoCompraAjustes.tbPedcompra_item_ajustes, takes prices from an existing row
''' of the same model/color and sends the chosen codes to frmIncluirTamanhoPedidoMultiplo_salvar,
''' setting wl_confirma on success.
''' </summary>
Public Class frmIncluirTamanhoPedido

    ''' <summary>
    ''' Sizes of the current model/color; each load replaces this reference with the returned table,
    ''' so TamanhodoprodutookBindingSource is reassigned after every fetch.
    ''' </summary>
    Dim tbTamanho_do_produto As New DataTable
    ''' <summary>
    ''' Stores offered for selection; the ok column holds each store's check state.
    ''' </summary>
    Dim tbloja_marcar As New DataTable

    Private Sub frmIncluirTamanhoPedido_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModeloCor.descr_modelo & "/" & stModeloCor.descr_cor
        ' When either table fails to load, the form disposes itself in Load, so it is never used
        ' with empty grids.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the size and store queries, fetches both, and returns True only when both come back
    ''' with rows; any exception is shown to the user and gives False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim tbTabelas_loja As New DataTable("tabelas")
        Dim tbCampos_loja As New DataTable("campos")
        Dim tbJoin_loja As New DataTable("join")
        Dim tbWhere_loja As New DataTable("where")
        Dim tbOrder_loja As New DataTable("order")
        Dim tbGroup_loja As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas_loja, tbCampos_loja, tbJoin_loja, tbWhere_loja, tbOrder_loja, tbGroup_loja)
        tabelas_SELECT_inserirtabela(tbTabelas_loja, "loja", "loja", 0)
        tabelas_SELECT_inserircampos(tbCampos_loja, "loja", "codigo")
        tabelas_SELECT_inserircampos(tbCampos_loja, "loja", "fantasia")
        ' Computed column giving every store row a checkbox value of 0 (unchecked) to start.
        tabelas_SELECT_inserircampos(tbCampos_loja, "loja", "CAST(0 AS bit) AS ok")
        ' Filters the store query on loja.ativo with an equality comparison.
        tabelas_SELECT_inserirwhere(tbWhere_loja, "loja", "ativo", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(tbOrder_loja, "loja", "fantasia")

        Dim tbTabelas_tamanho As New DataTable("tabelas")
        Dim tbCampos_tamanho As New DataTable("campos")
        Dim tbJoin_tamanho As New DataTable("join")
        Dim tbWhere_tamanho As New DataTable("where")
        Dim tbOrder_tamanho As New DataTable("order")
        Dim tbGroup_tamanho As New DataTable("group")
        tabelas_SELECT_criar(tbTabelas_tamanho, tbCampos_tamanho, tbJoin_tamanho, tbWhere_tamanho, tbOrder_tamanho, tbGroup_tamanho)
        tabelas_SELECT_inserirtabela(tbTabelas_tamanho, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "CAST(0 AS bit) AS ok")
        tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "produto.codigo as cod_produto")
        tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "produto.cod_tamanho")
        tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "tamanho.descricao")
        ' Inner join, so a product whose cod_tamanho has no tamanho row is left out of the list.
        tabelas_SELECT_inserirjoin(tbJoin_tamanho, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        ' Limits the size list to products of the model/color in stModeloCor.
        tabelas_SELECT_inserirwhere(tbWhere_tamanho, "produto", "produto.cod_modelocor", "Int", stModeloCor.cod_modelocor, Today, "", 0, False, "=")
        ' Sizes are listed in the tamanho.ordem sequence, not alphabetically by description.
        tabelas_SELECT_inserirorder(tbOrder_tamanho, "produto", "tamanho.ordem")

        tbTamanho_do_produto.Rows.Clear()
        tbloja_marcar.Rows.Clear()
        Try
            exibir_aguardando()
            ' Both branches send the same request; "D" goes through WebServiceLocal, any other
            ' value through the SOAP client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbTamanho_do_produto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_tamanho, tbCampos_tamanho, tbWhere_tamanho, tbJoin_tamanho, tbOrder_tamanho, tbGroup_tamanho)
                tbloja_marcar = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_loja, tbCampos_loja, tbWhere_loja, tbJoin_loja, tbOrder_loja, tbGroup_loja)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTamanho_do_produto = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_tamanho, tbCampos_tamanho, tbWhere_tamanho, tbJoin_tamanho, tbOrder_tamanho, tbGroup_tamanho)
                tbloja_marcar = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_loja, tbCampos_loja, tbWhere_loja, tbJoin_loja, tbOrder_loja, tbGroup_loja)
            End If
            fechar_aguardando()

            ' Or evaluates both checks; an empty result in either table fails the whole load.
            If tb_Vazia(tbTamanho_do_produto) Or tb_Vazia(tbloja_marcar) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            TamanhodoprodutookBindingSource.DataSource = tbTamanho_do_produto
            LojamarcarBindingSource.DataSource = tbloja_marcar
            ' Quantity starts at 1, the lowest value the include button accepts.
            SpinEdit1.Value = 1
            Return True
        Catch ex As Exception
            ' The waiting indicator is also closed on the error path, so it is not left open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes without setting wl_confirma, so the caller sees nothing was included.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Validates the quantity and selections, reads prices, asks for confirmation, then sends the
    ''' chosen stores and sizes in one service call.
    ''' </summary>
    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        Dim s, y As System.Int32
        Dim wl_marcadoloja, wl_marcadotamanho As Boolean

        ' Quantity must be positive; focus goes back to the field.
        If SpinEdit1.Value <= 0 Then
            mensagem("Atenção", "Quantidade deve ser maior que zero.")
            SpinEdit1.Focus()
            Exit Sub
        End If

        wl_marcadoloja = False
        wl_marcadotamanho = False
        'Verifica se foi marcado pelo Menos 1 Loja
        For y = 0 To tbTamanho_do_produto.Rows.Count - 1
            ' Every checked size is paired with every checked store, and each pair is scanned
            ' against all existing adjustment rows. For example, 2 sizes and 3 stores checked give
            ' 6 pairs. The first pair already present aborts with that store's name.
            ' wl_marcadoloja can only become True inside a checked size, so with no size checked
            ' the size message is shown.
            If tbTamanho_do_produto.Rows(y)("ok") = True Then
                wl_marcadotamanho = True
                For s = 0 To tbloja_marcar.Rows.Count - 1
                    If tbloja_marcar.Rows(s)("ok") = True Then
                        wl_marcadoloja = True
                        'Verificar se ja existe tamanho para a loja
                        Dim row As DataRow
                        For Each row In frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows
                            If tbloja_marcar.Rows(s)("codigo") = row("cod_loja") And _
                            tbTamanho_do_produto.Rows(y)("cod_produto") = row("cod_produto") Then
                                mensagem("Atenção", "O tamanho selecionado já está cadastrado para a loja " & tbloja_marcar.Rows(s)("fantasia") & ".")
                                Exit Sub
                            End If
                        Next
                    End If
                Next
            End If
        Next
        ' The size message takes priority over the store message when both selections are empty.
        If wl_marcadotamanho = False Then
            mensagem("Atenção", "Selecione o(s) tamanho(s) para inclusão do produto.")
            Exit Sub
        End If
        If wl_marcadoloja = False Then
            mensagem("Atenção", "Selecione a(s) loja(s) para inclusão do produto.")
            Exit Sub
        End If

        ' Prices stay 0 when no existing adjustment row has this model/color.
        Dim wprecocustobruto As Single = 0
        Dim wprecocusto As Single = 0
        Dim wprecovenda As Single = 0
        Dim row1 As DataRow
        ' Copies prices from the first adjustment row of the same model/color, so the new sizes
        ' inherit that row's cost and sale prices.
        For Each row1 In frmPedidoCompraAjustes.tbPedcompra_item_ajustes.Rows
            If row1("cod_modelocor") = stModeloCor.cod_modelocor Then
                wprecocustobruto = row1("precocustobruto")
                wprecocusto = row1("precocusto")
                wprecovenda = row1("precovenda")
                Exit For
            End If
        Next

        ' Confirmation comes only after all checks pass, and before any data is built or sent.
        If confirma("Incluir", "Pode incluir o produto ?") = False Then
            Exit Sub
        End If

        ' Only codes are sent: store codes here, and product plus size codes in tb_tamanho.
        Dim tb_loja As New DataTable("loja")
        tb_loja.Columns.Add("codigo", GetType(System.Int32))

        Dim tb_tamanho As New DataTable("tamanho")
        tb_tamanho.Columns.Add("cod_produto", GetType(System.Int32))
        tb_tamanho.Columns.Add("cod_tamanho", GetType(System.Int32))

        For s = 0 To tbloja_marcar.Rows.Count - 1
            If tbloja_marcar.Rows(s)("ok") = True Then
                ' Rows.Add() with no arguments appends an empty row, which is then filled through
                ' the last index.
                tb_loja.Rows.Add()
                tb_loja.Rows(tb_loja.Rows.Count - 1)("codigo") = tbloja_marcar.Rows(s)("codigo")
            End If
        Next
        For s = 0 To tbTamanho_do_produto.Rows.Count - 1
            If tbTamanho_do_produto.Rows(s)("ok") = True Then
                tb_tamanho.Rows.Add()
                tb_tamanho.Rows(tb_tamanho.Rows.Count - 1)("cod_produto") = tbTamanho_do_produto.Rows(s)("cod_produto")
                tb_tamanho.Rows(tb_tamanho.Rows.Count - 1)("cod_tamanho") = tbTamanho_do_produto.Rows(s)("cod_tamanho")
            End If
        Next
        ' wl_sucess turns False only when the call throws; a failure reported by the service comes
        ' back in the vf column instead.
        Dim wl_sucess As Boolean = True
        Dim tbteste As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbteste = WebServiceLocal.frmIncluirTamanhoPedidoMultiplo_salvar(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, wprecocustobruto,
                wprecocusto, wprecovenda, CType(SpinEdit1.Value, System.Int32), stModeloCor.cod_modelo, stModeloCor.cod_modelocor, stModeloCor.cod_cor, tb_loja, tb_tamanho)
            Catch ex As Exception
                wl_sucess = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbteste = ws.frmIncluirTamanhoPedidoMultiplo_salvar(wn_wregcliente, stPedido.codigo, stPedido.codigopedido, stUsuario.codigo, wprecocustobruto,
                wprecocusto, wprecovenda, CType(SpinEdit1.Value, System.Int32), stModeloCor.cod_modelo, stModeloCor.cod_modelocor, stModeloCor.cod_cor, tb_loja, tb_tamanho)
            Catch ex As Exception
                wl_sucess = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_sucess = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' The service answers with a first row whose vf flag tells success and whose mensagem
            ' holds the error text.
            If tbteste.Rows(0)("vf") = False Then
                erro_comum(tbteste.Rows(0)("mensagem"))
            Else
                ' wl_confirma tells the calling screen that items were included before this form
                ' closes.
                wl_confirma = True
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Checks every store.
        marcar_descmarca(True)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Unchecks every store.
        marcar_descmarca(False)
    End Sub


    ''' <summary>
    ''' Sets ok on every store row to wl_tipo; size rows are not touched. Always returns True.
    ''' </summary>
    Function marcar_descmarca(ByVal wl_tipo As Boolean) As Boolean
        Dim ln_cont As System.Int32

        For ln_cont = 0 To tbloja_marcar.Rows.Count - 1
            With tbloja_marcar.Rows(ln_cont)
                .Item("ok") = wl_tipo
            End With
        Next
        DsProduto.tamanho_do_produto.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Opens the product form for this model. On confirmation, only the size list is fetched again,
    ''' so new sizes appear, while store checks are kept.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        stProduto.cod_modelo = stModeloCor.cod_modelo
        stProduto.confirma = False
        frmProduto.ShowDialog()
        If stProduto.confirma Then
            Dim tbTabelas_tamanho As New DataTable("tabelas")
            Dim tbCampos_tamanho As New DataTable("campos")
            Dim tbJoin_tamanho As New DataTable("join")
            Dim tbWhere_tamanho As New DataTable("where")
            Dim tbOrder_tamanho As New DataTable("order")
            Dim tbGroup_tamanho As New DataTable("group")
            tabelas_SELECT_criar(tbTabelas_tamanho, tbCampos_tamanho, tbJoin_tamanho, tbWhere_tamanho, tbOrder_tamanho, tbGroup_tamanho)
            tabelas_SELECT_inserirtabela(tbTabelas_tamanho, "produto", "produto", 0)
            tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "CAST(0 AS bit) AS ok")
            tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "produto.codigo as cod_produto")
            tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "produto.cod_tamanho")
            tabelas_SELECT_inserircampos(tbCampos_tamanho, "produto", "tamanho.descricao")
            tabelas_SELECT_inserirjoin(tbJoin_tamanho, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

            ' Same filter and ordering as in carrega_dataset, so the reloaded list matches the
            ' first load.
            tabelas_SELECT_inserirwhere(tbWhere_tamanho, "produto", "produto.cod_modelocor", "Int", stModeloCor.cod_modelocor, Today, "", 0, False, "=")
            tabelas_SELECT_inserirorder(tbOrder_tamanho, "produto", "tamanho.ordem")

            ' Replacing the table resets every size check to 0. Unlike carrega_dataset, an empty
            ' result is accepted here without a message.
            tbTamanho_do_produto.Rows.Clear()
            Try
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    tbTamanho_do_produto = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_tamanho, tbCampos_tamanho, tbWhere_tamanho, tbJoin_tamanho, tbOrder_tamanho, tbGroup_tamanho)
                Else
                    Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    ws = criar_obj_web(0)
                    tbTamanho_do_produto = ws.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas_tamanho, tbCampos_tamanho, tbWhere_tamanho, tbJoin_tamanho, tbOrder_tamanho, tbGroup_tamanho)
                End If
                fechar_aguardando()

                ' Rebinding is needed because the fetch returns a new table object.
                TamanhodoprodutookBindingSource.DataSource = tbTamanho_do_produto
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
            End Try
        End If


    End Sub
End Class
