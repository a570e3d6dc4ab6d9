' Handles order-level actions on the marketplace order grid: refreshing one order from the server,
' fetching its NF-e header, checking grid selections before printing a DANFE or shipping label,
' and changing an order's status. Each server call goes to WebServiceLocal when wc_tipoacesso is
' "D", and otherwise to the SOAP client from criar_obj_web(0), between exibir_aguardando and
' fechar_aguardando. The methods share the "mp_pedido" table in dsPedido and the settings in row 0
' of dsTabelas "mp_parametros". Values for the dialog forms go through stMarketPlace, tbDanfeEtq
' and tbLinksPdf, so they are set before each ShowDialog.
Imports DevExpress.Utils
Imports LordaNor.NFeRotinas

Partial Public Class frmMP_PedidosLoja
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reloads one order by its "codigo" with option 2 and copies fourteen columns from the first
    ''' returned row into the local row. wn_linhagrid is used directly as a row index into the
    ''' DataTable, not as a grid row handle. Returns False after showing an error when nothing comes
    ''' back or any exception occurs.
    ''' </summary>
    Function alterar_linha_do_pedido(ByVal wn_linhagrid As Integer) As Boolean
        Dim dswAux As New DataSet
        Dim wn_dev As Integer

        ' This is read before the Try, so an index outside the table throws to the caller instead
        ' of being reported by erro_comum.
        wn_dev = dsPedido.Tables("mp_pedido").Rows(wn_linhagrid).Item("codigo")

        Try

            exibir_aguardando()
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                dswAux = LordaNor.WebServiceLocal.frmMP_CarregaPedidosOpcoes(VariaveisPublicas.wn_wregcliente, 2, wn_dev, 0, Today, Today, 0, 0, 0)
            Else
                Dim srvReplicacao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                srvReplicacao = criar_obj_web(0)
                dswAux = srvReplicacao.frmMP_CarregaPedidosOpcoes(VariaveisPublicas.wn_wregcliente, 2, wn_dev, 0, Today, Today, 0, 0, 0)
            End If

            fechar_aguardando()

            ' Two separate checks: a reply with no tables, and a reply whose order table has no
            ' rows. A reply without a "mp_pedido" table makes the next line throw, and the Catch
            ' then reports it.
            If dswAux.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar atualização do Pedido.")
                Return False
            End If

            If dswAux.Tables("mp_pedido").Rows.Count = 0 Then
                erro_comum("Não foi possível carregar atualização do Pedido.")
                Return False
            End If

            ' Only these columns are refreshed; every other column keeps its loaded value. The row
            ' is left as modified, because no AcceptChanges is called here.
            With dsPedido.Tables("mp_pedido").Rows(wn_linhagrid)

                .Item("cod_status") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_status")

                .Item("cod_loja") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_loja")

                .Item("cod_lojadestino") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_lojadestino")

                .Item("cod_lojaacao") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_lojaacao")

                .Item("tipofatura") = dswAux.Tables("mp_pedido").Rows(0).Item("tipofatura")

                .Item("cod_venda") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_venda")

                .Item("cod_notavenda") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_notavenda")

                .Item("cod_notaentrada") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_notaentrada")

                .Item("operacao") = dswAux.Tables("mp_pedido").Rows(0).Item("operacao")

                .Item("cod_pedgerador") = dswAux.Tables("mp_pedido").Rows(0).Item("cod_pedgerador")

                .Item("nfeliberada") = dswAux.Tables("mp_pedido").Rows(0).Item("nfeliberada")

                .Item("dtfiscal") = dswAux.Tables("mp_pedido").Rows(0).Item("dtfiscal")

                .Item("transferenciamultipla") = dswAux.Tables("mp_pedido").Rows(0).Item("transferenciamultipla")

                .Item("nota") = dswAux.Tables("mp_pedido").Rows(0).Item("nota")

            End With


            Return True

        Catch ex As Exception
            ' The indicator is closed here as well, because the exception may come from the server
            ' call while it is still shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdGerenciar_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGerenciar.ItemClick
        gerenciamento_do_pedido()
    End Sub

    ''' <summary>
    ''' Describes a single-table query on nfe_cabec through the tabelas_SELECT helpers. It looks up
    ''' by the note's own code when wn_codigonota is non-zero and by cod_pedidomp otherwise. For
    ''' example, (500, 3, 0) filters cod_pedidomp = 500.
    ''' </summary>
    Function carregar_nfe(ByVal wn_codpedido As Integer, ByVal wn_codcanal As Integer, ByVal wn_codigonota As Integer) As DataTable

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim grupo As New DataTable("group")

        Dim tbNotaAux As DataTable
        Dim wc_linklogo As String
        tbNotaAux = New DataTable

        tabelas_SELECT_criar(tabelas, campos, join, where, order, grupo)

        tabelas_SELECT_inserirtabela(tabelas, "nfe_cabec", "nfe_cabec", 0)

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "chaveacesso")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "linkpdf")

        ' Adds an empty varchar column so the result already has a "linkxml" slot to fill once the
        ' rows arrive.
        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "cast('' as varchar) as linkxml")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "nota")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "serie")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "dtemissao")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "cod_cfop")

        tabelas_SELECT_inserircampos(campos, "nfe_cabec", "cod_status")

        If wn_codigonota <> 0 Then
            tabelas_SELECT_inserirwhere(where, "nfe_cabec", "codigo", "Int", wn_codigonota, Today, "", 0, False, "=")
        Else
            tabelas_SELECT_inserirwhere(where, "nfe_cabec", "cod_pedidomp", "Int", wn_codpedido, Today, "", 0, False, "=")
        End If

        ' The FTP host is passed as the base for the public XML link. It is read outside the Try,
        ' so a missing parameters row throws to the caller.
        wc_linklogo = dsTabelas.Tables("mp_parametros").Rows(0).Item("ftp_host")

        Try

            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbNotaAux = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            Else
                Dim srvReplicacao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                srvReplicacao = criar_obj_web(0)
                tbNotaAux = srvReplicacao.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tabelas, campos, where, join, order, grupo)
            End If

            fechar_aguardando()

            ' Only the first row gets a link. If several headers match the order, the rest keep an
            ' empty linkxml. With no rows, this throws and the Catch returns the table unchanged.
            tbNotaAux.Rows(0).Item("linkxml") = NFeRotinas.montar_link_publico_xml(tbNotaAux.Rows(0).Item("chaveacesso"), wc_linklogo)

            ' Accepting changes keeps the filled-in link from showing as a pending edit.
            tbNotaAux.AcceptChanges()

        Catch ex As Exception
            ' Errors are not reported. The caller receives an empty table or a table without a
            ' link, so it must check Rows.Count itself.
            fechar_aguardando()
        End Try

        Return tbNotaAux

    End Function

    Private Sub cmdNotaFiscal_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNotaFiscal.ItemClick

        Dim rowPedido As DataRow

        If linha_valida(GridView1) = False Then Exit Sub

        rowPedido = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))

        ' Only statuses 12, 14 and 19 pass. For example, 13 differs from all three values and gets
        ' the warning, while 14 matches one of them and continues.
        If rowPedido.Item("cod_status") <> 12 And rowPedido.Item("cod_status") <> 14 And rowPedido.Item("cod_status") <> 19 Then
            mensagem("Atenção!", "Este pedido não está na fase de impressão de Nota ou Declaração.")
            Exit Sub
        End If

        If IsDBNull(rowPedido.Item("cod_notavenda")) Then
            mensagem("Atenção!", "Não existe NF-e emitida para este Pedido.")
            Exit Sub
        End If

        ' The order code and the sale note code reach frmMP_Danfe through stMarketPlace, so they
        ' are set before the dialog opens.
        stMarketPlace.codpedido = rowPedido.Item("codigo")

        stMarketPlace.codigonotavenda = rowPedido.Item("cod_notavenda")

        frmMP_Danfe.ShowDialog()

    End Sub

    ''' <summary>
    ''' Rebuilds the form-level tbDanfeEtq with one "codigo" row per selected order that has a note.
    ''' The table stays filled after the method returns.
    ''' </summary>
    Function consiste_impressao_danfeetiqueta() As Boolean

        Dim rowPedido As DataRow
        Dim ln_rowdados As DataRow
        Dim ln_row As DataRow

        ' The column is added only on the first call. Rows are cleared on every call so repeated
        ' clicks do not pile up entries.
        If tbDanfeEtq.Columns.Count = 0 Then
            tbDanfeEtq.Columns.Add("codigo", GetType(System.Int32))
        End If

        tbDanfeEtq.Rows.Clear()

        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione o pedido para impressão.")
            Return False
        End If

        ' Loops over the visible row handles and maps each one through GetDataSourceRowIndex, so
        ' sorting or filtering the grid still points at the right dsPedido row.
        For wn_dev = 0 To GridView1.RowCount - 1

            If GridView1.IsRowSelected(wn_dev) = True Then

                rowPedido = dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(wn_dev))

                ' The test is on "nota" but the stored value is "cod_notavenda". Selected orders
                ' without a note are skipped silently.
                If Not IsDBNull(rowPedido.Item("nota")) Then
                    tbDanfeEtq.Rows.Add()
                    tbDanfeEtq.Rows(tbDanfeEtq.Rows.Count - 1).Item("codigo") = rowPedido.Item("cod_notavenda")
                End If

            End If
        Next

        tbDanfeEtq.AcceptChanges()

        ' Fails only when none of the selected orders had a note. For example, three selected with
        ' one note gives one row and True.
        If tbDanfeEtq.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem notas para os pedids selecionados.")
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub cmdDanfeEtiqueta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdDanfeEtiqueta.ItemClick

        If consiste_impressao_danfeetiqueta() = False Then
            Exit Sub
        End If

        ' Copies the virtual store code, the item-printing flag and this form's name into
        ' stMarketPlace for the print dialog.
        stMarketPlace.codigolojavirtual = dsTabelas.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")

        stMarketPlace.imprimiritensdanfeetq = dsTabelas.Tables("mp_parametros").Rows(0).Item("itemdanfeetiqueta")

        stMarketPlace.nomeform = Me.Name

        frmMP_ImprimeDanfeEtiqueta.ShowDialog()

    End Sub

    ''' <summary>
    ''' Returns the idPlugg of every selected order. An empty table tells the caller to stop. A
    ''' single Troca order, or an order whose channel has bloqueioetq set, clears what was collected
    ''' so far and aborts the whole batch.
    ''' </summary>
    Function consiste_impressao_etiqueta() As DataTable

        Dim rowPedido As DataRow
        Dim ln_rowdados As DataRow
        Dim ln_row As DataRow
        Dim bloqetq As Boolean
        Dim tbImportar As DataTable

        tbImportar = New DataTable

        tbImportar.Columns.Add("idPlugg", GetType(System.String))

        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione o pedido para impressão.")
            Return tbImportar
        End If

        bloqetq = False

        For wn_dev = 0 To GridView1.RowCount - 1

            If GridView1.IsRowSelected(wn_dev) = True Then

                rowPedido = dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(wn_dev))

                If rowPedido.Item("operacao") = "T" Then
                    mensagem("Atenção!", "Não podem ser selecionados pedidos de Troca.")
                    tbImportar.Rows.Clear()
                    Return tbImportar
                End If

                ' Looks up the channel's bloqueioetq flag in the mp_canal table by the order's
                ' cod_canal.
                bloqetq = find_dataset_boolean(dsTabelas.Tables("mp_canal"), "codigo", "bloqueioetq", rowPedido.Item("cod_canal"))

                If bloqetq = True Then
                    mensagem("Atenção!", "Foram marcados pedidos que a Etiqueta deve ser solicitada para Retaguarda.")
                    tbImportar.Rows.Clear()
                    Return tbImportar
                End If

                tbImportar.Rows.Add()

                tbImportar.Rows(tbImportar.Rows.Count - 1).Item("idPlugg") = rowPedido.Item("idplugg")

            End If

        Next
        Return tbImportar

    End Function

    Private Sub cmdEtiqueta_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEtiqueta.ItemClick

        ' With FonteEtiquetaPostagem = 1, only the focused order is handled: it is fetched by
        ' idplugg, and its single label link is shown. Any other value sends the whole selection
        ' through consiste_impressao_etiqueta and retornar_label_plug.
        If dsTabelas.Tables("mp_parametros").Rows(0).Item("FonteEtiquetaPostagem") = 1 Then

            Dim wc_idplugg As String
            Dim dsPlugg As DataSet

            If linha_valida(GridView1) = False Then Exit Sub


            Dim rowPedido As DataRow

            wc_idplugg = ""

            rowPedido = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))

            wc_idplugg = Trim(rowPedido.Item("idplugg").ToString())

            ' An order without an idplugg exits without a message.
            If wc_idplugg = "" Then
                Exit Sub
            End If

            dsPlugg = New DataSet

            dsPlugg = rotinas_plugg.receber_pedidos_pluggto_ID(wc_idplugg, tbCanalAux, 1)

            ' Exactly one "pai" row is required. Zero rows and duplicate IDs each stop with their
            ' own message.
            If dsPlugg.Tables("pai").Rows.Count = 0 Then
                mensagem("Atenção!", "Pedido não encontrado.")
                Exit Sub
            End If

            If dsPlugg.Tables("pai").Rows.Count > 1 Then
                mensagem("Atenção!", "Mais de um pedido com mesmo ID. Entre em contato com o Suporte LordaNor.")
                Exit Sub
            End If

            If dsPlugg.Tables("pai").Rows(0).Item("linketiqueta") <> "" Then

                ' Columns and rows are rebuilt so tbLinksPdf holds exactly one link column and one
                ' row.
                tbLinksPdf.Columns.Clear()
                tbLinksPdf.Rows.Clear()
                tbLinksPdf.Columns.Add("linkpdf", GetType(System.String))

                tbLinksPdf.Rows.Add()
                tbLinksPdf.Rows(tbLinksPdf.Rows.Count - 1).Item("linkpdf") = dsPlugg.Tables("pai").Rows(0).Item("linketiqueta")

                ' When verpdf is "S", frmMP_PDF is tried first. erroexibirpdf is reset beforehand,
                ' and if it comes back True the links dialog opens as a fallback. Any other value
                ' opens the links dialog directly.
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

        Else
            Dim tbImportar As DataTable
            tbImportar = New DataTable

            tbImportar = consiste_impressao_etiqueta()

            If tbImportar.Rows.Count = 0 Then
                Exit Sub
            End If

            ' A True result leads to the same viewer-then-fallback sequence as the single-order
            ' branch.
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

    ''' <summary>
    ''' Sends the focused row's current status and the new status for stMarketPlace.codpedido. The
    ''' local row updated afterwards is the focused grid row, so the caller must keep codpedido and
    ''' the focus on the same order.
    ''' </summary>
    Function alterar_stautus_pedido(ByVal wn_codnovostatus As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer) As Boolean

        Dim ln_vf As Boolean
        Dim dsRet As New DataTable

        ln_vf = True

        Dim wn_codstatus As Integer


        ' The current status is read before the call because the server receives both the old and
        ' the new status.
        wn_codstatus = dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1)).Item("cod_status")

        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try

                exibir_aguardando()

                dsRet = WebServiceLocal.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, wn_codstatus, wn_codnovostatus, VariaveisPublicas.stUsuario.codigo, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao)

            Catch ex As Exception

                ln_vf = False

            Finally

                fechar_aguardando()

            End Try

        Else

            Try

                exibir_aguardando()

                Dim srvReplicacao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                srvReplicacao = criar_obj_web(0)

                dsRet = srvReplicacao.frmMP_PedidoMudaStatus(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stMarketPlace.codpedido, wn_codstatus, wn_codnovostatus, VariaveisPublicas.stUsuario.codigo, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao)

            Catch ex As Exception

                ln_vf = False

            Finally

                fechar_aguardando()

            End Try

        End If

        If ln_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The reply is expected to have at least one row with "vf" and "mensagem". A business
        ' refusal shows the server's own message.
        If dsRet.Rows(0).Item("vf") = False Then
            erro_comum(dsRet.Rows(0).Item("mensagem"))
            Return False
        End If

        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))

            .Item("cod_status") = wn_codnovostatus

            ' Zero means "no store" and is stored as DBNull. For example, wn_codloja = 0 gives
            ' DBNull, and 7 gives 7. The same rule applies to the destination and action stores.
            .Item("cod_loja") = IIf(wn_codloja = 0, DBNull.Value, wn_codloja)

            .Item("cod_lojadestino") = IIf(wn_codlojadestino = 0, DBNull.Value, wn_codlojadestino)

            .Item("cod_lojaacao") = IIf(wn_codlojaacao = 0, DBNull.Value, wn_codlojaacao)

        End With

        Return True

    End Function

End Class
