' Handles the order-management commands for the purchase order selected in GridView1. The status
' changes, cancel and delete all follow the same path: read the row from tbPedcompra_consulta,
' check its cod_status (the messages use 0 for PENDENTE, 1 for ABERTO, 2 for RECEBIDO and 3 for
' CANCELADO), ask for confirmation, and describe the change in a pair of "tabelas"/"campos"
' tables. The change is then sent to atualizar_tabelas_padrao, through WebServiceLocal when
' wc_tipoacesso is "D" or through the SOAP client from criar_obj_web otherwise. The local row is
' touched only after the server reports success. The other handlers pass the selected order to
' dialogs through the shared stPedido, stFornecedor and stLoja structures, which must be filled
' before ShowDialog.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class frmPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cancels an open order by setting cod_status to 3. Only status 1 is accepted. An order whose
    ''' recebido is nonzero needs a second confirmation, because receiving has already started.
    ''' </summary>
    Private Sub cmdCancelarPedido_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCancelarPedido.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The value from wn_linhadev is used directly as an index into tbPedcompra_consulta.Rows,
        ' so it has to point at the data-table row behind the grid selection.
        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ser cancelados.")
            Exit Sub
        End If

        ' A nonzero recebido does not block the cancel here, as it does in cmdExcluirPedido. It
        ' only adds the extra question.
        If rwX("recebido") <> 0 Then
            If confirma("Cancelar Pedido", "Este pedido já está em processo de recebimento. Deseja cancelar mesmo assim? ") = False Then
                Exit Sub
            End If
        End If

        If confirma("Cancelar Pedido", "Pode cancelar o pedido " & rwX("codigopedido") & " ?") = False Then
            Exit Sub
        End If

        Dim wn_codigo As Integer = rwX("codigo")

        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        ' tabelas_IUD_criar prepares the two tables. The tabela row describes an "update" of
        ' pedcompra keyed by codigo = wn_codigo, and the campo row sets cod_status to the Int 3.
        tabelas_IUD_criar(tb1, tb2)
        tabelas_IUD_inserirtabela(tb1, "update", "pedcompra", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tb2, "pedcompra", "cod_status", "Int", 3, Today, "", 0, False)

        vOK = True
        tb3 = New DataTable()
        ' "D" runs the call in-process through WebServiceLocal, and any other access type goes
        ' through the SOAP client. In both branches an exception only clears vOK, and Finally
        ' closes the waiting indicator whether or not the call threw.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        ' A thrown call counts as a connection failure, whatever the exception was.
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The server reports its own result in the first row of tb3: vf false means the change was
        ' refused, and mensagem holds the text shown by erro_comum. The grid row is left as it
        ' was.
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Mirrors the server change into the grid's source row, so the list shows the new status
        ' without reloading.
        rwX.Item("cod_status") = 3
        rwX = Nothing

    End Sub

    ''' <summary>
    ''' Deletes an order and its items. Status 2 (RECEBIDO) is refused, and so is any order with a
    ''' nonzero recebido, with no override. Every other status, including cancelled and pending, can
    ''' be deleted.
    ''' </summary>
    Private Sub cmdExcluirPedido_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluirPedido.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") = 2 Then
            mensagem("Atenção!", "Pedidos com status RECEBIDO não podem ser excluídos.")
            Exit Sub
        End If

        If rwX("recebido") <> 0 Then
            mensagem("Atenção!", "Este pedido já está em processo de recebimento. Não pode ser excluído.")
            Exit Sub
        End If

        If confirma("Excluir Pedido", "Pode excluir o pedido " & rwX("codigopedido") & " ?") = False Then
            Exit Sub
        End If

        Dim wn_codigo As Integer = rwX("codigo")

        'exclui todos os itens
        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        ' The pedcompra_item rows with cod_pedcompra = codigo are listed before the pedcompra
        ' header, so the child rows go first. The campos table stays empty because a delete needs
        ' no field values.
        tabelas_IUD_inserirtabela(tb1, "delete", "pedcompra_item", "cod_pedcompra", wn_codigo)
        tabelas_IUD_inserirtabela(tb1, "delete", "pedcompra", "codigo", wn_codigo)

        vOK = True
        tb3 = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Delete followed by AcceptChanges removes the row from the DataTable entirely, instead of
        ' leaving it in the Deleted state behind the grid.
        rwX.Delete()
        tbPedcompra_consulta.AcceptChanges()
        rwX = Nothing

    End Sub

    ''' <summary>
    ''' Opens receiving for the selected order without checking its status. A store must be chosen
    ''' first in frmLojasSelecionar. Then codigo, codigopedido and fantasia are copied into the
    ''' shared structures that frmReceber reads.
    ''' </summary>
    Private Sub cmdReceber_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdReceber.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' confirma is reset before the dialog, so closing the store dialog without confirming
        ' leaves it false and aborts. selecionar puts that dialog into selection use.
        stLoja.confirma = False
        stLoja.selecionar = True
        frmLojasSelecionar.ShowDialog()
        If stLoja.confirma = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        stPedido.codigo = rwX("codigo")
        stPedido.codigopedido = rwX("codigopedido")
        stFornecedor.fantasia = rwX("fantasia")

        rwX = Nothing

        frmReceber.ShowDialog()
    End Sub

    ''' <summary>
    ''' Marks an open order as RECEBIDO (cod_status 2). The order must have status 1 and saldo
    ''' exactly 0. For example, an open order with saldo 5 is refused at the second check.
    ''' </summary>
    Private Sub cmdStatusRecebido_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdStatusRecebido.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ser colocados como RECEBIDO.")
            Exit Sub
        End If

        If rwX("saldo") <> 0 Then
            mensagem("Atenção!", "Apenas pedidos com saldo ZERO podem ser colocados como RECEBIDO.")
            Exit Sub
        End If

        ' The key is kept in stPedido.codigo for the confirmation and the server call, and the row
        ' reference is dropped.
        stPedido.codigo = rwX("codigo")
        rwX = Nothing

        If confirma("Recebido", "Confirma Status do pedido com RECEBIDO ?") = False Then
            Exit Sub
        End If


        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        tabelas_IUD_inserirtabela(tb1, "update", "pedcompra", "codigo", stPedido.codigo)
        tabelas_IUD_inserircampo(tb2, "pedcompra", "cod_status", "Int", 2, Today, "", 0, False)

        vOK = True
        tb3 = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The row is looked up again through the current grid selection, so this relies on the
        ' selection not having moved during the server call. AcceptChanges makes the new status
        ' the row's original value.
        tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("cod_status") = 2
        tbPedcompra_consulta.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Reopens a cancelled order. Only status 3 is accepted, and it becomes 1 with the same server
    ''' round trip as the other status changes.
    ''' </summary>
    Private Sub cmdAbrirPedido_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAbrirPedido.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") <> 3 Then
            mensagem("Atenção!", "Apenas pedidos com status CANCELADO podem ser colocados como ABERTO.")
            Exit Sub
        End If

        stPedido.codigo = rwX("codigo")
        rwX = Nothing

        If confirma("Aberto", "Confirma Status do pedido com ABERTO ?") = False Then
            Exit Sub
        End If


        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        tabelas_IUD_inserirtabela(tb1, "update", "pedcompra", "codigo", stPedido.codigo)
        tabelas_IUD_inserircampo(tb2, "pedcompra", "cod_status", "Int", 1, Today, "", 0, False)

        vOK = True
        tb3 = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("cod_status") = 1
        tbPedcompra_consulta.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Reloads the order list through carrega_pedido_opcoes with option 3 and no order code.
    ''' </summary>
    Private Sub cmdMostrarPendentes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdMostrarPendentes.ItemClick

        carrega_pedido_opcoes(3, 0, "")
    End Sub

    ''' <summary>
    ''' Approves a pending order by moving it from status 0 to 1. It is the same update as
    ''' cmdAbrirPedido, differing only in the status it requires.
    ''' </summary>
    Private Sub cmdAprovarPendente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAprovarPendente.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") <> 0 Then
            mensagem("Atenção!", "Apenas pedidos com status PENDENTE podem ser aprovados.")
            Exit Sub
        End If

        stPedido.codigo = rwX("codigo")
        rwX = Nothing

        If confirma("Aprovar", "Confirma aprovação do Pedido ?") = False Then
            Exit Sub
        End If


        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        tabelas_IUD_inserirtabela(tb1, "update", "pedcompra", "codigo", stPedido.codigo)
        tabelas_IUD_inserircampo(tb2, "pedcompra", "cod_status", "Int", 1, Today, "", 0, False)

        vOK = True
        tb3 = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("cod_status") = 1
        tbPedcompra_consulta.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Puts an open order on hold by moving it from status 1 to 0, the reverse of
    ''' cmdAprovarPendente. Together the handlers allow 0↔1, 1→2, 1→3 and 3→1.
    ''' </summary>
    Private Sub cmdDeixarPendente_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDeixarPendente.ItemClick
        Dim wn_reg As Integer
        Dim rwX As DataRow
        Dim tb1 As DataTable
        Dim tb2 As DataTable
        Dim vOK As Boolean
        Dim tb3 As DataTable

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        wn_reg = wn_linhadev(GridView1)

        rwX = tbPedcompra_consulta.Rows(wn_reg)
        If rwX("cod_status") <> 1 Then
            mensagem("Atenção!", "Apenas pedidos com status ABERTO podem ficar em espera.")
            Exit Sub
        End If

        stPedido.codigo = rwX("codigo")
        rwX = Nothing

        If confirma("Pendente", "Deseja deixar o pedido em espera ?") = False Then
            Exit Sub
        End If


        tb1 = New DataTable("tabelas")
        tb2 = New DataTable("campos")

        tabelas_IUD_criar(tb1, tb2)
        tabelas_IUD_inserirtabela(tb1, "update", "pedcompra", "codigo", stPedido.codigo)
        tabelas_IUD_inserircampo(tb2, "pedcompra", "cod_status", "Int", 0, Today, "", 0, False)

        vOK = True
        tb3 = New DataTable()
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb3 = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tb3 = servinho.atualizar_tabelas_padrao(wn_wregcliente, tb1, tb2, "", "", 0)

            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try

        End If
        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        If tb3.Rows(0)("vf") = False Then
            erro_comum(tb3.Rows(0)("mensagem"))
            Exit Sub
        End If

        tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("cod_status") = 0
        tbPedcompra_consulta.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Copies the selected order for a store. The order's items must belong to a single store, a
    ''' base store must be confirmed in frmSelecionaLoja, and then frmPedidoCompra opens in edit
    ''' mode with baseloja set.
    ''' </summary>
    Private Sub cmdCopiaPedidoLoja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdCopiaPedidoLoja.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' stPedido.codigo is set before verifica_pedido_unica_loja and stays set for
        ' frmPedidoCompra, which reads it from the shared structure.
        stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("codigo")
        If verifica_pedido_unica_loja(stPedido.codigo) = False Then
            Exit Sub
        End If

        ' baselojaconfirma is cleared first, so only an explicit confirmation in frmSelecionaLoja
        ' lets the copy continue.
        stPedido.baselojaconfirma = False
        frmSelecionaLoja.ShowDialog()
        If stPedido.baselojaconfirma = False Then
            Exit Sub
        End If

        stPedido.confirma = False
        stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("fantasia")
        stPedido.somentevisualizar = False
        stPedido.baseloja = True
        frmPedidoCompra.ShowDialog()

        ' When the order dialog confirms, the list is reloaded with option 1 and whatever
        ' stPedido.codigo holds after the dialog.
        If stPedido.confirma = True Then
            carrega_pedido_opcoes(1, stPedido.codigo, "")
        End If

    End Sub

    ''' <summary>
    ''' Passes the order number and the supplier's fantasia to frmStatusRecebe through the shared
    ''' structures.
    ''' </summary>
    Private Sub cmdProcedimento_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdProcedimento.ItemClick

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stPedido.codigopedido = tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("codigopedido")
        stFornecedor.fantasia = tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("fantasia")

        frmStatusRecebe.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes only the order key to frmAvisoLojaPedCompra through stPedido.codigo.
    ''' </summary>
    Private Sub cmdAvisosLoja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdAvisosLoja.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        stPedido.codigo = tbPedcompra_consulta.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmAvisoLojaPedCompra.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns True only when the order's items are for exactly one store. It selects cod_loja from
    ''' pedcompra_item where cod_pedcompra equals the argument, grouped by cod_loja, so the server
    ''' returns one row per distinct store. For example, items for stores 4, 4 and 7 give two rows
    ''' and are refused. An empty result, from an order with no items or a failed load, also returns
    ''' False, after an error message.
    ''' </summary>
    Public Function verifica_pedido_unica_loja(wn_codpedcompra As Integer) As Boolean
        Dim tbX As New DataTable("lojaspedido")
        Dim tb1 As New DataTable("tabelas")
        Dim tb2 As New DataTable("campos")
        Dim tbj As New DataTable("join")
        Dim tbw As New DataTable("where")
        Dim tbo As New DataTable("order")
        Dim tbg As New DataTable("group")

        tabelas_SELECT_criar(tb1, tb2, tbj, tbw, tbo, tbg)
        tabelas_SELECT_inserirtabela(tb1, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(tb2, "pedcompra_item", "cod_loja")
        tabelas_SELECT_inserirwhere(tbw, "pedcompra_item", "cod_pedcompra", "Int", wn_codpedcompra, Today, "", 0, False, "=")
        tabelas_SELECT_inserirgroup(tbg, "pedcompra_item", "cod_loja")

        ' Unlike the update handlers, both access paths share one Try. On success the waiting
        ' indicator is closed right after the call, and on an exception it is closed in Catch
        ' before the message is shown.
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbX = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tb1, tb2, tbw, tbj, tbo, tbg)
            Else
                Dim servinho As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servinho = criar_obj_web(0)
                tbX = servinho.select_tabelas_padrao_unica(wn_wregcliente, tb1, tb2, tbw, tbj, tbo, tbg)
            End If
            fechar_aguardando()

            If tb_Vazia(tbX) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' After grouping, more than one row means more than one store.
            If tbX.Rows.Count > 1 Then
                mensagem("Atenção!", "Só podem ser selecionados pedidos feitos para uma única loja.")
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
    ''' The store combo is usable only when optLoja's value is 1, and every other choice disables
    ''' it.
    ''' </summary>
    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged
        If optLoja.EditValue = 1 Then
            cmbLoja.Enabled = True
        Else
            cmbLoja.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A value of 1 shows the first header button of fraFornecedor together with lblFornecedor, and
    ''' any other value hides both.
    ''' </summary>
    Private Sub radioFornecedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFornecedor.SelectedIndexChanged
        If radioFornecedor.EditValue = 1 Then
            fraFornecedor.CustomHeaderButtons(0).Properties.Visible = True
            lblFornecedor.Visible = True
        Else
            fraFornecedor.CustomHeaderButtons(0).Properties.Visible = False
            lblFornecedor.Visible = False
        End If
    End Sub
End Class
