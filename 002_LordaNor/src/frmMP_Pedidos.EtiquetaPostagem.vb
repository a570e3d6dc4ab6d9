Partial Public Class frmMP_Pedidos

    ''' <summary>
    ''' Toolbar and double-click handlers for the marketplace order grid. Most act on the focused
    ''' order: they check it with pedido_para_stMarketPlace or linha_valida, set shared
    ''' stMarketPlace fields, open a modal form, and then refresh that order's grid row through
    ''' alterar_linha_do_pedido(wn_linhadev(GridView1)). The stMarketPlace fields are set before
    ''' each dialog opens, and for some dialogs a confirmation flag is read back after it closes.
    ''' Label printing reads FonteEtiquetaPostagem and verpdf from the first mp_parametros row. It
    ''' then opens either the PDF viewer or the link list, and the link list is also the fallback
    ''' when the viewer fails.
    ''' </summary>
    Private Sub cmdDevolucao_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDevolucao.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        abrir_devolucao("D")
    End Sub

    Private Sub cmdCancelar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCancelar.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        abrir_devolucao("C")
    End Sub

    ''' <summary>
    ''' The type code ("D" for the return button, "C" for the cancel button) reaches the dialog only
    ''' through devolucao_cancelamento. confirmapedido is reset first, so a confirmation left over
    ''' from an earlier showing cannot trigger the row refresh. Disposing the default form instance
    ''' makes Visual Basic create a new one on the next access, so each showing starts with a fresh
    ''' form.
    ''' </summary>
    Sub abrir_devolucao(wc_tipo As String)
        stMarketPlace.devolucao_cancelamento = wc_tipo
        stMarketPlace.confirmapedido = False
        frmMP_Devolucao.Dispose()
        frmMP_Devolucao.ShowDialog()
        ' The grid row is reloaded only when the dialog confirmed the change.
        If stMarketPlace.confirmapedido Then alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdEditarProduto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarProduto.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' This uses the same reset, dispose and refresh-on-confirm pattern as abrir_devolucao, but
        ' with its own flag.
        stMarketPlace.confirmaeditarproduto = False
        frmMP_EditarProdutoPedido.Dispose()
        frmMP_EditarProdutoPedido.ShowDialog()
        If stMarketPlace.confirmaeditarproduto Then alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdVincularNFE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVincularNFE.ItemClick
        If Not pedido_para_stMarketPlace() Then Exit Sub
        ' Appending "" turns a DBNull name into an empty string. The total is assigned without
        ' that guard.
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            stMarketPlace.destinatariopedido = .Item("fnome") & ""
            stMarketPlace.valorpedido = .Item("vltotal")
        End With
        stMarketPlace.wn_opcaovelmerex = 0
        frmMP_VincularNFe.Dispose()
        frmMP_VincularNFe.ShowDialog()
        ' Unlike the return and edit actions, this one refreshes the row every time the dialog
        ' closes, whether or not anything was linked.
        alterar_linha_do_pedido(wn_linhadev(GridView1))
    End Sub

    Private Sub cmdDanfeEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDanfeEtiqueta.ItemClick
        If Not consiste_impressao_danfeetiqueta() Then Exit Sub
        stMarketPlace.codigolojavirtual = dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")
        stMarketPlace.imprimiritensdanfeetq = dsTabelas.Tables("mp_parametros").Rows(0).Item("itemdanfeetiqueta")
        stMarketPlace.nomeform = Me.Name
        ' No Dispose is called here. A modal form is hidden rather than disposed when it closes,
        ' so the same default instance is shown again.
        frmMP_ImprimeDanfeEtiqueta.ShowDialog()
    End Sub

    Private Sub cmdTroca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdTroca.ItemClick
        ' linha_valida is used instead of pedido_para_stMarketPlace, so stMarketPlace is not
        ' loaded from the order before the exchange order is generated.
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Troca", "Gerar pedido de troca para este pedido ?") Then Exit Sub
        gerar_pedido_troca()
    End Sub

    Private Sub cmdEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiqueta.ItemClick

        ' Source 1 prints the focused order by its hub ID. Any other value prints every selected
        ' order in one request.
        If dsTabelas.Tables("mp_parametros").Rows(0).Item("FonteEtiquetaPostagem") = 1 Then

            Dim wc_idplugg As String
            Dim dsPlugg As DataSet

            If linha_valida(GridView1) = False Then Exit Sub


            Dim rowPedido As DataRow

            wc_idplugg = ""

            rowPedido = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))

            ' ToString turns a DBNull ID into "", so an order without a hub ID exits silently.
            wc_idplugg = Trim(rowPedido.Item("idplugg").ToString())

            If wc_idplugg = "" Then
                Exit Sub
            End If

            dsPlugg = New DataSet

            ' The order is fetched from the hub by its ID. The replacement DataSet returned here
            ' is the one whose "pai" table is checked below.
            dsPlugg = rotinas_plugg.receber_pedidos_pluggto_ID(wc_idplugg, tbCanalAux, 1)

            If dsPlugg.Tables("pai").Rows.Count = 0 Then
                mensagem("Atenção!", "Pedido não encontrado.")
                Exit Sub
            End If

            ' Exactly one hub order must match the ID. Duplicates block printing rather than
            ' picking one.
            If dsPlugg.Tables("pai").Rows.Count > 1 Then
                mensagem("Atenção!", "Mais de um pedido com mesmo ID. Entre em contato com o Suporte LordaNor.")
                Exit Sub
            End If

            ' The label is printed only when the hub returned a non-empty link for this order.
            If dsPlugg.Tables("pai").Rows(0).Item("linketiqueta") <> "" Then

                ' Columns are cleared too, so the table holds exactly one linkpdf column with this
                ' order's label.
                tbLinksPdf.Columns.Clear()
                tbLinksPdf.Rows.Clear()
                tbLinksPdf.Columns.Add("linkpdf", GetType(System.String))

                ' One row is added and then filled through the last-row index, which is row 0
                ' after the clear.
                tbLinksPdf.Rows.Add()
                tbLinksPdf.Rows(tbLinksPdf.Rows.Count - 1).Item("linkpdf") = dsPlugg.Tables("pai").Rows(0).Item("linketiqueta")

                If dsTabelas.Tables("mp_parametros").Rows(0).Item("verpdf") = "S" Then
                    ' The flag is shared, so it is reset first. Otherwise a failure from an
                    ' earlier viewing would open the link list again.
                    stMarketPlace.erroexibirpdf = False
                    frmMP_PDF.ShowDialog()
                    ' When the PDF viewer reports failure, the link list is offered as the
                    ' fallback.
                    If stMarketPlace.erroexibirpdf = True Then
                        frmMP_LinksEtiqueta.ShowDialog()
                    End If
                Else
                    frmMP_LinksEtiqueta.ShowDialog()
                End If


            Else
                mensagem("Atenção!", "Não foram encontrados documentos para impressão.")
            End If

        Else
            Dim tbImportar As DataTable
            tbImportar = New DataTable

            ' An empty table means nothing is printed. When the check refused the selection, it
            ' has already told the user.
            tbImportar = consiste_impressao_etiqueta()

            If tbImportar.Rows.Count = 0 Then
                Exit Sub
            End If

            ' Only a True result opens the viewer or the link list. False is reported to the user
            ' as no documents found.
            If rotinas_plugg.retornar_label_plug(tbImportar) Then
                If dsTabelas.Tables("mp_parametros").Rows(0).Item("verpdf") = "S" Then
                    stMarketPlace.erroexibirpdf = False
                    frmMP_PDF.ShowDialog()
                    If stMarketPlace.erroexibirpdf = True Then
                        frmMP_LinksEtiqueta.ShowDialog()
                    End If
                Else
                    frmMP_LinksEtiqueta.ShowDialog()
                End If
            Else
                mensagem("Atenção!", "Não foram encontrados documentos para impressão.")
            End If
        End If

    End Sub

    Private Sub cmdGerenciar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGerenciar.ItemClick
        gerenciamento_do_pedido()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid and the manage button call the same routine, so both behave the
    ''' same way.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        gerenciamento_do_pedido()
    End Sub

    Private Sub cmdImprimirExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirExportar.ItemClick
        ' The grid's current view is handed to botao_imprimir with the title "Pedidos
        ' Marketplace".
        botao_imprimir(GridControl1, GridView1, "Pedidos Marketplace", True)
    End Sub

End Class
