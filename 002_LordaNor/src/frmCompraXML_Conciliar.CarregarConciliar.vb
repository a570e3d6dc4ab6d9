Partial Public Class frmCompraXML_Conciliar

    Private Sub frmCompraXML_Conciliar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The two grids load their layouts under different keys: the form name with 1 or 2
        ' appended.
        carregar_layout_grid(GridView1, Me.Name & "1")
        carregar_layout_grid(GridView4, Me.Name & "2")
        lblNotaFiscal.Text = stRepositorioXML.numeronf
        lblChaveAcesso.Text = stRepositorioXML.chaveacesso
        lblFornecedor.Text = stRepositorioXML.fantasiafornecedor
        lblLoja.Text = stRepositorioXML.fantasialojadestino
        lblObsConta.Text = ""
        ' A failed load disposes the form inside Load, so it closes before it is shown.
        If Not carregar_conciliacao() Then
            Me.Dispose()
            Exit Sub
        End If

        ' LancaPagarConciliacao: N/S leave the choice free, L (only the store) and F (only the finance department) fix it.
        Dim wc_lancapagar As String = "N"
        ' With no parameter row the default N applies. The & "" turns a DBNull column into an
        ' empty string, which matches neither S, L nor N, so the option is left unchecked and
        ' disabled.
        If frmCompraXML.tbParametros.Rows.Count > 0 Then wc_lancapagar = frmCompraXML.tbParametros.Rows(0)("LancaPagarConciliacao") & ""
        ' Traced: S gives checked and enabled, N unchecked and enabled, L checked and disabled, F
        ' unchecked and disabled.
        optLancarContasPagar.EditValue = (wc_lancapagar = "S" Or wc_lancapagar = "L")
        optLancarContasPagar.Enabled = (wc_lancapagar = "S" Or wc_lancapagar = "N")
        ' A payable note with this access key already exists.
        If ds.Tables("cp_nota").Rows.Count > 0 Then
            optLancarContasPagar.EditValue = False
            optLancarContasPagar.Enabled = False
        End If
        ' This runs after the parameter and cp_nota checks, so the notes frame follows the final
        ' state of the option.
        fraObsConta.Enabled = optLancarContasPagar.EditValue
    End Sub

    ''' <summary>
    ''' Loads the invoice items, its instalments and the open purchase order items of the supplier for the store
    ''' (orders due up to 180 days around the invoice date).
    ''' </summary>
    Function carregar_conciliacao() As Boolean
        ' Date drops the time of issue, so both ends of the window fall at midnight.
        Dim dsConsulta As DataSet = consultar_candidatos(stRepositorioXML.emissao.Date.AddDays(-180), stRepositorioXML.emissao.Date.AddDays(180))
        If dsConsulta Is Nothing Then Return False
        ' ds is replaced only after a successful query, so a failure leaves the form's data set as
        ' it was.
        ds = dsConsulta

        GridControl1.DataSource = ds.Tables("repositorio_nfe_prod")
        GridControl2.DataSource = ds.Tables("repositorio_nfe_dup")
        GridControl4.DataSource = ds.Tables("pedcompra_item")
        Dim wn_total As Decimal = 0
        For Each rw As DataRow In ds.Tables("repositorio_nfe_dup").Rows
            ' A null vdup counts as zero, so an instalment without a value does not stop the
            ' total.
            wn_total += IIf(IsDBNull(rw("vdup")), 0, rw("vdup"))
        Next
        ' n2 shows two decimals with group separators, for example 1234.5 as 1,234.50 where the
        ' culture uses those signs.
        lblTotalDuplicatas.Text = Format(wn_total, "n2")
        Return True
    End Function

    ' The candidates of the invoice for orders due in the period given; Nothing when the server fails.
    Function consultar_candidatos(wd_inicio As Date, wd_final As Date) As DataSet
        Dim dsConsulta As New DataSet
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsConsulta = WebServiceLocal.dsNFE_Pedidos_Candidatos_Conciliacao(wn_wregcliente, stRepositorioXML.codigo, wd_inicio, wd_final, stRepositorioXML.codigolojadestino, stRepositorioXML.cnpjfornecedor, stRepositorioXML.chaveacesso)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                dsConsulta = ws.dsNFE_Pedidos_Candidatos_Conciliacao(wn_wregcliente, stRepositorioXML.codigo, wd_inicio, wd_final, stRepositorioXML.codigolojadestino, stRepositorioXML.cnpjfornecedor, stRepositorioXML.chaveacesso)
            End If
            fechar_aguardando()
        Catch ex As Exception
            ' The wait screen is closed here too, since the exception can come before the close
            ' above.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return Nothing
        End Try
        ' An answer that throws nothing but holds no tables is also a failure, so callers only
        ' test for Nothing.
        If dsConsulta.Tables.Count = 0 Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return Nothing
        End If
        Return dsConsulta
    End Function

    Private Sub cmdMarcarSelecionados_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcarSelecionados.ItemClick
        ' Adds the orders due in another period, picked as frmCompraXML picks its period.
        stPegaData.inicio = stRepositorioXML.emissao.Date
        stPegaData.final = stRepositorioXML.emissao.Date
        ' confirma is reset before the dialog opens, so a False after it closes means the user did
        ' not confirm and nothing is added.
        stPegaData.confirma = False
        ' Disposing the default instance first makes the next reference create a fresh form, so
        ' ShowDialog does not reuse an earlier one.
        frmPegaDataCompleta.Dispose()
        frmPegaDataCompleta.ShowDialog()
        If stPegaData.confirma = False Then Exit Sub

        Dim dsConsulta As DataSet = consultar_candidatos(data_sem_hora(stPegaData.inicio), data_sem_hora(stPegaData.final))
        If dsConsulta Is Nothing Then Exit Sub
        Dim tbPedido As DataTable = ds.Tables("pedcompra_item")
        Dim wn_incluidos As Integer = 0
        For Each rw As DataRow In dsConsulta.Tables("pedcompra_item").Rows
            ' Order items already on screen, matched by codigofilho, are skipped, so repeated
            ' searches over overlapping periods add no duplicates and keep the links of existing
            ' rows.
            If tbPedido.Select("codigofilho=" & rw("codigofilho")).Length > 0 Then Continue For
            ' ImportRow copies the row into this table, since a DataRow cannot belong to two
            ' tables.
            tbPedido.ImportRow(rw)
            wn_incluidos += 1
        Next
        ' wn_incluidos counts only new rows, so the message also appears when every order found
        ' was already listed.
        If wn_incluidos = 0 Then mensagem("Atenção!", "Nenhum outro pedido encontrado no período.")
        GridView4.RefreshData()
    End Sub

    ''' <summary>
    ''' Links the selected invoice items to the focused order item under one ID; the group is OK when its
    ''' quantity is within the open balance of the order items at their cost, ERRO otherwise.
    ''' </summary>
    Sub conciliar_selecionados()
        If Not linha_valida(GridView1) Or Not linha_valida(GridView4) Then Exit Sub
        Dim tbProd As DataTable = ds.Tables("repositorio_nfe_prod")
        Dim rwPedido As DataRow = ds.Tables("pedcompra_item").Rows(wn_linhadev(GridView4))
        ' An order item belongs to only one link; it must be cleared before it can be linked
        ' again.
        If rwPedido("ID") & "" <> "" Then
            mensagem("Atenção!", "Item do pedido já conciliado.")
            Exit Sub
        End If

        Dim wl_linhas As New List(Of DataRow)
        ' Negative handles are group rows in the grid rather than data rows, so they are skipped;
        ' GetDataSourceRowIndex turns a visible handle into the table index.
        For Each wn_handle As Integer In GridView1.GetSelectedRows()
            If wn_handle >= 0 Then wl_linhas.Add(tbProd.Rows(GridView1.GetDataSourceRowIndex(wn_handle)))
        Next
        ' With no selection, only the focused invoice item is linked.
        If wl_linhas.Count = 0 Then wl_linhas.Add(tbProd.Rows(wn_linhadev(GridView1)))

        ' Items already linked keep their ID; otherwise the next free number.
        Dim wc_id As String = ""
        For Each rw As DataRow In wl_linhas
            If rw("ID") & "" <> "" Then
                ' Example: selected rows with IDs 2, empty and 2 take ID 2; rows with IDs 2 and 3
                ' stop here before anything is changed.
                If wc_id <> "" And wc_id <> rw("ID") & "" Then
                    mensagem("Atenção!", "Itens selecionados pertencem a conciliações diferentes.")
                    Exit Sub
                End If
                wc_id = rw("ID") & ""
            End If
        Next
        If wc_id = "" Then
            ' The new ID is one above the highest ID among invoice items. With IDs 1 and 3 it is
            ' 4, so a number freed by clearing is reused only if it was the highest.
            Dim wn_maior As Integer = 0
            For Each rw As DataRow In tbProd.Rows
                If Val(rw("ID") & "") > wn_maior Then wn_maior = Val(rw("ID") & "")
            Next
            wc_id = CStr(wn_maior + 1)
        End If

        For Each rw As DataRow In wl_linhas
            rw("ID") = wc_id
        Next
        ' When the selected invoice items already carry an ID, this adds one more order item to
        ' that link, so a link can hold several items on each side.
        rwPedido("ID") = wc_id
        ' The check covers the whole group, including items linked earlier.
        conferir_conciliacao(wc_id)
        GridView1.RefreshData()
        GridView4.RefreshData()
    End Sub

    ''' <summary>
    ''' Sets controle of the group wc_id on both sides: OK when the invoice quantity is at most the order
    ''' balance and its total is that quantity at the order's cost, ERRO otherwise. An accepted difference (ACEITO) is kept.
    ''' </summary>
    Sub conferir_conciliacao(wc_id As String)
        Dim wn_qtdnota As Integer = 0, wn_qtdpedido As Integer = 0
        Dim wn_valornota As Decimal = 0, wn_valorpedido As Decimal = 0
        Dim wl_linhas As New List(Of DataRow)
        For Each rw As DataRow In ds.Tables("repositorio_nfe_prod").Rows
            If rw("ID") & "" <> wc_id Then Continue For
            wn_qtdnota += rw("qCom")
            wn_valornota += rw("qCom") * rw("vUnCom")
            wl_linhas.Add(rw)
        Next
        For Each rw As DataRow In ds.Tables("pedcompra_item").Rows
            If rw("ID") & "" <> wc_id Then Continue For
            wn_qtdpedido += rw("saldo")
            wn_valorpedido += rw("saldo") * rw("precocusto")
            wl_linhas.Add(rw)
        Next
        Dim wc_controle As String = "ERRO"
        ' Example: invoice qCom 10 at vUnCom 5.00 gives 50.00; order saldo 12 at precocusto 5.00
        ' gives 60.00, and 60.00 / 12 * 10 = 50.00, so OK. With qCom 13 the quantity exceeds the
        ' balance and the result is ERRO.
        If wn_qtdnota <= wn_qtdpedido AndAlso Math.Round(wn_valornota, 2) = Math.Round(wn_valorpedido / wn_qtdpedido * wn_qtdnota, 2) Then wc_controle = "OK"
        For Each rw As DataRow In wl_linhas
            ' A row marked ACEITO keeps that mark while the group is ERRO, but an OK result
            ' replaces it. Every other row takes the new result.
            If rw("controle") & "" <> "ACEITO" Or wc_controle = "OK" Then rw("controle") = wc_controle
        Next
    End Sub

    Private Sub GroupControl2_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl2.CustomButtonClick
        conciliar_selecionados()
    End Sub

    ''' <summary>
    ''' A double-click on the order grid links the same way as the group button.
    ''' </summary>
    Private Sub GridControl4_DoubleClick(sender As Object, e As EventArgs) Handles GridControl4.DoubleClick
        conciliar_selecionados()
    End Sub

    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick
        ' Clears the links made on screen; nothing is saved yet.
        If Not confirma("Limpar", "Deseja limpar a conciliação dos itens?") Then Exit Sub
        ' IDs and marks are cleared in both tables, so the next link starts again at ID 1.
        For Each wc_tabela As String In {"repositorio_nfe_prod", "pedcompra_item"}
            For Each rw As DataRow In ds.Tables(wc_tabela).Rows
                rw("ID") = ""
                rw("controle") = ""
            Next
        Next
        GridView1.RefreshData()
        GridView4.RefreshData()
    End Sub

    Private Sub cmdMarcar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdMarcar.ItemClick
        ' Takes the focused order out of the list, with the links of its items.
        If Not linha_valida(GridView4) Then Exit Sub
        Dim tbPedido As DataTable = ds.Tables("pedcompra_item")
        ' codigopai identifies the order, so every item of that order is removed, not just the
        ' focused one.
        Dim wn_codigopai As Integer = tbPedido.Rows(wn_linhadev(GridView4))("codigopai")
        If Not confirma("Retirar", "Deseja retirar o pedido " & tbPedido.Rows(wn_linhadev(GridView4))("codigopedido") & " da conciliação?") Then Exit Sub
        Dim wl_ids As New List(Of String)
        ' Select returns an array, so removing rows from the table inside this loop does not
        ' disturb the iteration.
        For Each rw As DataRow In tbPedido.Select("codigopai=" & wn_codigopai)
            If rw("ID") & "" <> "" And Not wl_ids.Contains(rw("ID") & "") Then wl_ids.Add(rw("ID") & "")
            tbPedido.Rows.Remove(rw)
        Next
        ' A group whose only order item was removed is rechecked against a zero balance, so a
        ' positive invoice quantity makes it ERRO.
        For Each wc_id As String In wl_ids
            conferir_conciliacao(wc_id)
        Next
        GridView1.RefreshData()
        GridView4.RefreshData()
    End Sub

    Private Sub optLancarContasPagar_EditValueChanged(sender As Object, e As EventArgs) Handles optLancarContasPagar.EditValueChanged
        ' The notes for accounts payable matter only when they are launched.
        fraObsConta.Enabled = (optLancarContasPagar.EditValue = True)
    End Sub

    Private Sub cmSalvar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmSalvar.ItemClick
        ' Every invoice item must be linked and agree (OK) or have its difference accepted (ACEITO).
        For Each rw As DataRow In ds.Tables("repositorio_nfe_prod").Rows
            ' An empty mark, meaning an item that was never linked, also blocks the save.
            If rw("controle") & "" <> "OK" And rw("controle") & "" <> "ACEITO" Then
                mensagem("Atenção!", "Existem itens da Nota não conciliados.")
                Exit Sub
            End If
        Next
        ' With no invoice items the loop above rejects nothing, so this line stops the save
        ' without a message.
        If ds.Tables("repositorio_nfe_prod").Rows.Count = 0 Then Exit Sub
        If Not confirma("Salvar", "Confirma a conciliação do XML da Nota nº " & stRepositorioXML.numeronf & " ?") Then Exit Sub

        ' Order items of each link receive their balance, up to the invoice quantity of that link.
        Dim tbItens As New DataTable("itens")
        tbItens.Columns.Add("codigo", GetType(Integer))
        tbItens.Columns.Add("cod_pedcompra", GetType(Integer))
        tbItens.Columns.Add("cod_produto", GetType(Integer))
        tbItens.Columns.Add("cod_modelo", GetType(Integer))
        tbItens.Columns.Add("recebido", GetType(Integer))
        tbItens.Columns.Add("precocusto", GetType(Decimal))
        tbItens.Columns.Add("precovenda", GetType(Decimal))
        ' Holds, for each ID, the invoice quantity still to be shared out among the order items of
        ' that link.
        Dim wd_qtdnota As New Dictionary(Of String, Integer)
        For Each rw As DataRow In ds.Tables("repositorio_nfe_prod").Rows
            Dim wc_id As String = rw("ID") & ""
            If Not wd_qtdnota.ContainsKey(wc_id) Then wd_qtdnota(wc_id) = 0
            wd_qtdnota(wc_id) += rw("qCom")
        Next
        For Each rw As DataRow In ds.Tables("pedcompra_item").Rows
            Dim wc_id As String = rw("ID") & ""
            ' Order items without a link, or whose ID has no invoice items, are left out of the
            ' save.
            If wc_id = "" OrElse Not wd_qtdnota.ContainsKey(wc_id) Then Continue For
            ' Example: link 1 has an invoice quantity of 15 and order items with balances of 10
            ' and 8, in table order. The first receives 10, the second 5.
            Dim wn_qtd As Integer = Math.Min(CInt(rw("saldo")), wd_qtdnota(wc_id))
            If wn_qtd <= 0 Then Continue For
            wd_qtdnota(wc_id) -= wn_qtd
            ' The values follow the column order added above: codigofilho fills codigo and
            ' codigopai fills cod_pedcompra.
            tbItens.Rows.Add(rw("codigofilho"), rw("codigopai"), rw("cod_produto"), rw("cod_modelo"), wn_qtd, rw("precocusto"), rw("precovenda"))
        Next

        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmNFE_SalvarConciliacaoXML(wn_wregcliente, stRepositorioXML.codigo, stRepositorioXML.codigolojadestino, stRepositorioXML.codigofornecedorendereco, stUsuario.codigo, tbItens, optLancarContasPagar.EditValue = True, lblObsConta.Text)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tb = ws.frmNFE_SalvarConciliacaoXML(wn_wregcliente, stRepositorioXML.codigo, stRepositorioXML.codigolojadestino, stRepositorioXML.codigofornecedorendereco, stUsuario.codigo, tbItens, optLancarContasPagar.EditValue = True, lblObsConta.Text)
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            ' Any exception from the call shows the same connection message, and the form stays
            ' open with its links.
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End Try
        ' The server reports its result in the first row's vf and mensagem columns; the form
        ' closes only on success.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If
        Me.Dispose()
    End Sub

End Class
