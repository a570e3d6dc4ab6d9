' Partial form class that changes marketplace orders through a remote service and then updates the
' order rows already loaded in dsPedido, so the grid shows the change without a full reload. Each
' server call follows the same pattern: when wc_tipoacesso is "D" the method calls WebServiceLocal
' directly, otherwise it builds a SOAP client through criar_obj_web(0), with the same arguments
' either way. The wait indicator is shown around each call. The result is a DataTable whose first
' row carries a "vf" flag and, for most calls, a "mensagem" text. Several methods act on the
' focused order row returned by wn_linhadev(GridView1), so a row must be focused before they run.
Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes an order code into the cod_pedidomp field of the nfe_cabec record whose codigo is
    ''' wn_codigonota. The helpers describe the change as one table row for the update and one field
    ''' row, which atualizar_tabelas_padrao applies. Returns False if the call throws or the
    ''' server's first row has vf False, and shows no message in either case.
    ''' </summary>
    Public Function forcar_numeropedidomp_na_nfe(ByVal wn_codigonota As Integer, ByVal wn_codigopedido As Integer) As Boolean
        Dim tb_ As New DataTable("tabelas")
        Dim tbc_ As New DataTable("campos")
        ' The order is create, then register the table with its key, then add each field to set.
        ' The field row refers back to the same "nfe_cabec" name used for the table row.
        tabelas_IUD_criar(tb_, tbc_)
        tabelas_IUD_inserirtabela(tb_, "update", "nfe_cabec", "codigo", wn_codigonota)
        tabelas_IUD_inserircampo(tbc_, "nfe_cabec", "cod_pedidomp", "Int", wn_codigopedido, Today, "", 0.0F, True)
        Dim wb_retorno As Boolean = True
        Dim tbw_ As New DataTable
        ' The same two-way branch appears in every server call in this class; only the service
        ' method and its arguments differ.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbw_ = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_, tbc_, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbw_ = svc.atualizar_tabelas_padrao(wn_wregcliente, tb_, tbc_, "", "", 0)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' When the call threw, tbw_ is still the empty DataTable created above, so reading Rows(0)
        ' would throw. Returning first avoids that.
        If Not wb_retorno Then
            Return wb_retorno
        Else
            ' A vf of False means the server answered but refused the update; the caller just gets
            ' False.
            If tbw_.Rows(0)("vf") = False Then
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Refreshes one grid row in place: it asks the service for the order with this row's codigo
    ''' (option 2) and copies selected status, store, invoice and transfer fields into the existing
    ''' row. It returns False after a message when nothing comes back or when an exception occurs.
    ''' </summary>
    Public Function alterar_linha_do_pedido(ByVal wn_linhagrid As Integer) As Boolean
        Dim wds_pedido As New DataSet
        Dim wn_codigo As Integer = CInt(dsPedido.Tables("mp_pedido").Rows(wn_linhagrid)("codigo"))
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                wds_pedido = WebServiceLocal.frmMP_CarregaPedidosOpcoes(wn_wregcliente, 2, wn_codigo, 0, Today, Today, 0, 0, 0)
            Else
                Dim NV_svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                NV_svc = criar_obj_web(0)
                wds_pedido = NV_svc.frmMP_CarregaPedidosOpcoes(wn_wregcliente, 2, wn_codigo, 0, Today, Today, 0, 0, 0)
            End If
            ' Closed here on success and in the Catch on failure, rather than in a Finally.
            fechar_aguardando()
            ' With no tables, Tables("mp_pedido") would be Nothing and the next check would throw,
            ' so the empty result is caught here with a message.
            If wds_pedido.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar atualização do Pedido.")
                Return False
            End If
            If wds_pedido.Tables("mp_pedido").Rows.Count = 0 Then
                erro_comum("Não foi possível carregar atualização do Pedido.")
                Return False
            End If
            ' Only these fourteen columns are overwritten; every other column of the local row
            ' keeps its loaded value.
            With dsPedido.Tables("mp_pedido").Rows(wn_linhagrid)
                .Item("cod_status") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_status")
                .Item("cod_loja") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_loja")
                .Item("cod_lojadestino") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_lojadestino")
                .Item("cod_lojaacao") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_lojaacao")
                .Item("tipofatura") = wds_pedido.Tables("mp_pedido").Rows(0).Item("tipofatura")
                .Item("cod_venda") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_venda")
                .Item("cod_notavenda") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_notavenda")
                .Item("cod_notaentrada") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_notaentrada")
                .Item("operacao") = wds_pedido.Tables("mp_pedido").Rows(0).Item("operacao")
                .Item("cod_pedgerador") = wds_pedido.Tables("mp_pedido").Rows(0).Item("cod_pedgerador")
                .Item("nfeliberada") = wds_pedido.Tables("mp_pedido").Rows(0).Item("nfeliberada")
                .Item("dtfiscal") = wds_pedido.Tables("mp_pedido").Rows(0).Item("dtfiscal")
                .Item("transferenciamultipla") = wds_pedido.Tables("mp_pedido").Rows(0).Item("transferenciamultipla")
                .Item("nota") = wds_pedido.Tables("mp_pedido").Rows(0).Item("nota")
            End With
            ' The multi-transfer status adjustment runs only when the row is a multiple transfer
            ' and the marketplace's advanced mode is on; otherwise the refreshed values stand as
            ' copied.
            If dsPedido.Tables("mp_pedido").Rows(wn_linhagrid)("transferenciamultipla") = True Then
                If stMarketPlace.marketplaceavancado Then
                    ajustar_status_transferencia_multipla(wn_linhagrid)
                End If
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills tbDanfeEtq with the invoice code of each selected order that has a note, for the DANFE
    ''' label print. It returns False, after a message, when no row is selected or when none of the
    ''' selected rows has a note.
    ''' </summary>
    Public Function consiste_impressao_danfeetiqueta() As Boolean
        ' The single column is added only on the first call; later calls reuse the table and only
        ' clear its rows.
        If tbDanfeEtq.Columns.Count = 0 Then
            tbDanfeEtq.Columns.Add("codigo", GetType(Integer))
        End If
        ' Cleared on every call so codes from an earlier selection don't carry into this print.
        tbDanfeEtq.Rows.Clear()
        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione o pedido para impressão.")
            Return False
        End If
        ' Loops over grid row handles and maps each one through GetDataSourceRowIndex, because a
        ' sorted or filtered view orders rows differently from dsPedido.
        For wn_i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_i) Then
                With dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(wn_i))
                    ' Rows whose nota is null are skipped through the empty branch. For example,
                    ' three selected orders with one lacking a note give two rows.
                    If IsDBNull(.Item("nota")) Then
                    Else
                        tbDanfeEtq.Rows.Add()
                        ' The row is tested on "nota" but the value stored is cod_notavenda.
                        tbDanfeEtq.Rows(tbDanfeEtq.Rows.Count - 1)("codigo") = .Item("cod_notavenda")
                    End If
                End With
            End If
        Next
        ' Marks the added rows unchanged, so the table holds no pending changes.
        tbDanfeEtq.AcceptChanges()
        If tbDanfeEtq.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem notas para os pedidos selecionados.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns the idplugg values of the selected orders for label printing. An empty table is the
    ''' failure signal, returned when nothing is selected, when any selected order is an exchange,
    ''' or when any order's channel blocks labels. Callers must check Rows.Count rather than a flag.
    ''' </summary>
    Public Function consiste_impressao_etiqueta() As DataTable
        Dim tb_ As New DataTable
        tb_.Columns.Add("idPlugg", GetType(String))
        If GridView1.SelectedRowsCount = 0 Then
            mensagem("Atenção!", "Selecione o pedido para impressão.")
            Return tb_
        End If
        Dim wb_bloqueio As Boolean = False
        For wn_i As Integer = 0 To GridView1.RowCount - 1
            If GridView1.IsRowSelected(wn_i) Then
                With dsPedido.Tables("mp_pedido").Rows(GridView1.GetDataSourceRowIndex(wn_i))
                    ' A single exchange order (operacao "T") rejects the whole selection. Rows
                    ' already collected are cleared so no partial list is returned.
                    If .Item("operacao") = "T" Then
                        mensagem("Atenção!", "Não podem ser selecionados pedidos de Troca.")
                        tb_.Rows.Clear()
                        Return tb_
                    End If
                    ' Reads the bloqueioetq flag of the order's channel from the mp_canal table,
                    ' keyed by cod_canal.
                    wb_bloqueio = find_dataset_boolean(dsTabelas.Tables("mp_canal"), "codigo", "bloqueioetq", CInt(.Item("cod_canal")))
                    If wb_bloqueio Then
                        mensagem("Atenção!", "Foram marcados pedidos que a Etiqueta deve ser solicitada para Retaguarda.")
                        tb_.Rows.Clear()
                        Return tb_
                    End If
                    tb_.Rows.Add()
                    tb_.Rows(tb_.Rows.Count - 1)("idPlugg") = .Item("idplugg")
                End With
            End If
        Next
        Return tb_
    End Function

    ''' <summary>
    ''' Sends a status change for the order in stMarketPlace.codpedido, with the current status, the
    ''' new one, the user and the optional stores. On success it writes the same values into the
    ''' focused grid row. The current status and the local update both use the
    ''' wn_linhadev(GridView1) row, while the server call uses the shared codpedido.
    ''' </summary>
    Public Function alterar_stautus_pedido(ByVal wn_codnovostatus As Integer, ByVal wn_codloja As Integer, ByVal wc_obs As String, ByVal wn_codlojadestino As Integer, ByVal wn_codlojaacao As Integer) As Boolean
        Dim wb_retorno As Boolean = True
        Dim tbw_ As New DataTable
        Dim wn_statusatual As Integer = CInt(dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))("cod_status"))
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbw_ = WebServiceLocal.frmMP_PedidoMudaStatus(wn_wregcliente, stMarketPlace.codpedido, wn_statusatual, wn_codnovostatus, stUsuario.codigo, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbw_ = svc.frmMP_PedidoMudaStatus(wn_wregcliente, stMarketPlace.codpedido, wn_statusatual, wn_codnovostatus, stUsuario.codigo, wn_codloja, wc_obs, wn_codlojadestino, wn_codlojaacao)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' A thrown call and a server refusal are reported differently: a connection message, or
        ' the server's own mensagem text.
        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbw_.Rows(0)("vf") = False Then
            erro_comum(CStr(tbw_.Rows(0)("mensagem")))
            Return False
        End If
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            .Item("cod_status") = wn_codnovostatus
            ' Zero means "no store", so the column gets DBNull. For example, wn_codloja = 0 clears
            ' cod_loja, and wn_codloja = 5 stores 5. The same rule applies to the destination and
            ' action stores.
            .Item("cod_loja") = IIf(wn_codloja = 0, DBNull.Value, wn_codloja)
            .Item("cod_lojadestino") = IIf(wn_codlojadestino = 0, DBNull.Value, wn_codlojadestino)
            .Item("cod_lojaacao") = IIf(wn_codlojaacao = 0, DBNull.Value, wn_codlojaacao)
        End With
        Return True
    End Function

    ''' <summary>
    ''' Asks the service to delete the transfer linked to wn_codpedido. Both a thrown call and a vf
    ''' of False show the same support message and return False; the local row is not changed.
    ''' </summary>
    Public Function apagar_transferencia_vinculada(ByVal wn_codpedido As Integer) As Boolean
        Dim wb_retorno As Boolean = True
        Dim tbw_ As New DataTable
        Dim wn_statusatual As Integer = CInt(dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))("cod_status"))
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbw_ = WebServiceLocal.frmMP_ApagarTransferenciaVinculada(wn_wregcliente, wn_codpedido)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbw_ = svc.frmMP_ApagarTransferenciaVinculada(wn_wregcliente, wn_codpedido)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível excluir a transferência vinculada ao pedido. Entre em contato com nosso suporte.")
            Return False
        End If
        If tbw_.Rows(0)("vf") = False Then
            mensagem("Atenção!", "Não foi possível excluir a transferência vinculada ao pedido. Entre em contato com nosso suporte.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Creates an exchange order from the focused order. It builds a one-row table that copies the
    ''' channel, freight, billing (f*) and delivery (e*) name, address and phone, cnpj and ie. The
    ''' new order starts at status 1 with its other amounts zeroed and cod_pedgerador pointing back
    ''' at the source order's codigo. The server returns the new order's codigo, which is then
    ''' passed to carregar_pedidos.
    ''' </summary>
    Public Function gerar_pedido_troca() As Boolean
        Dim tbp_ As New DataTable("pai")
        tbp_.Columns.Add("idplugg", GetType(String))
        tbp_.Columns.Add("original_id", GetType(String))
        tbp_.Columns.Add("dtcompra", GetType(DateTime))
        tbp_.Columns.Add("cod_canal", GetType(Integer))
        tbp_.Columns.Add("cod_status", GetType(Integer))
        tbp_.Columns.Add("vlsubtotal", GetType(Single))
        tbp_.Columns.Add("vlfrete", GetType(Single))
        tbp_.Columns.Add("vldesconto", GetType(Single))
        tbp_.Columns.Add("vloutras", GetType(Single))
        tbp_.Columns.Add("vltotal", GetType(Single))
        tbp_.Columns.Add("cod_pedgerador", GetType(Integer))
        tbp_.Columns.Add("nfeliberada", GetType(String))
        tbp_.Columns.Add("fcpf", GetType(String))
        tbp_.Columns.Add("fnome", GetType(String))
        tbp_.Columns.Add("fendereco", GetType(String))
        tbp_.Columns.Add("fnumero", GetType(String))
        tbp_.Columns.Add("fcomplemento", GetType(String))
        tbp_.Columns.Add("fbairro", GetType(String))
        tbp_.Columns.Add("fcidade", GetType(String))
        tbp_.Columns.Add("festado", GetType(String))
        tbp_.Columns.Add("fcep", GetType(String))
        tbp_.Columns.Add("fddd", GetType(String))
        tbp_.Columns.Add("ffone", GetType(String))
        tbp_.Columns.Add("enome", GetType(String))
        tbp_.Columns.Add("eendereco", GetType(String))
        tbp_.Columns.Add("enumero", GetType(String))
        tbp_.Columns.Add("ecomplemento", GetType(String))
        tbp_.Columns.Add("ebairro", GetType(String))
        tbp_.Columns.Add("ecidade", GetType(String))
        tbp_.Columns.Add("eestado", GetType(String))
        tbp_.Columns.Add("ecep", GetType(String))
        tbp_.Columns.Add("eddd", GetType(String))
        tbp_.Columns.Add("efone", GetType(String))
        tbp_.Columns.Add("cnpj", GetType(String))
        tbp_.Columns.Add("ie", GetType(String))
        Dim wb_retorno As Boolean
        Dim tbw_ As DataTable
        Dim wn_codnovo As Integer
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            tbp_.Rows.Add()
            ' The marketplace ids are blank and the purchase date is today. Of the monetary values
            ' only vlfrete is taken from the source order.
            tbp_.Rows(0)("idplugg") = ""
            tbp_.Rows(0)("original_id") = ""
            tbp_.Rows(0)("dtcompra") = Today
            tbp_.Rows(0)("cod_canal") = .Item("cod_canal")
            tbp_.Rows(0)("cod_status") = 1
            tbp_.Rows(0)("vlsubtotal") = 0
            tbp_.Rows(0)("vlfrete") = .Item("vlfrete")
            tbp_.Rows(0)("vldesconto") = 0
            tbp_.Rows(0)("vloutras") = 0
            tbp_.Rows(0)("vltotal") = 0
            tbp_.Rows(0)("cod_pedgerador") = .Item("codigo")
            ' nfeliberada depends only on whether the source order has an entry invoice: a null
            ' cod_notaentrada gives "N", any value gives "S".
            If IsDBNull(.Item("cod_notaentrada")) Then
                tbp_.Rows(0)("nfeliberada") = "N"
            Else
                tbp_.Rows(0)("nfeliberada") = "S"
            End If
            tbp_.Rows(0)("fcpf") = .Item("fcpf")
            tbp_.Rows(0)("fnome") = .Item("fnome")
            tbp_.Rows(0)("fendereco") = .Item("fendereco")
            tbp_.Rows(0)("fnumero") = .Item("fnumero")
            tbp_.Rows(0)("fcomplemento") = .Item("fcomplemento")
            tbp_.Rows(0)("fbairro") = .Item("fbairro")
            tbp_.Rows(0)("fcidade") = .Item("fcidade")
            tbp_.Rows(0)("festado") = .Item("festado")
            tbp_.Rows(0)("fcep") = .Item("fcep")
            tbp_.Rows(0)("fddd") = .Item("fddd")
            tbp_.Rows(0)("ffone") = .Item("ffone")
            tbp_.Rows(0)("enome") = .Item("enome")
            tbp_.Rows(0)("eendereco") = .Item("eendereco")
            tbp_.Rows(0)("enumero") = .Item("enumero")
            tbp_.Rows(0)("ecomplemento") = .Item("ecomplemento")
            tbp_.Rows(0)("ebairro") = .Item("ebairro")
            tbp_.Rows(0)("ecidade") = .Item("ecidade")
            tbp_.Rows(0)("eestado") = .Item("eestado")
            tbp_.Rows(0)("ecep") = .Item("ecep")
            tbp_.Rows(0)("eddd") = .Item("eddd")
            tbp_.Rows(0)("efone") = .Item("efone")
            tbp_.Rows(0)("cnpj") = .Item("cnpj")
            tbp_.Rows(0)("ie") = .Item("ie")
        End With
        wb_retorno = True
        tbw_ = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbw_ = WebServiceLocal.frmMP_GerarPedidoTroca(wn_wregcliente, tbp_, stUsuario.codigo)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbw_ = svc.frmMP_GerarPedidoTroca(wn_wregcliente, tbp_, stUsuario.codigo)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbw_.Rows(0)("vf") = False Then
            erro_comum(CStr(tbw_.Rows(0)("mensagem")))
            Return False
        End If
        ' The new order's code is read from the first result row; this is reached only after vf
        ' was confirmed True.
        wn_codnovo = CInt(tbw_.Rows(0)("codigo"))
        carregar_pedidos(2, wn_codnovo, 0, "")
        Return True
    End Function

    ''' <summary>
    ''' Receives a transfer into a virtual store for an order. The steps run in order: find the
    ''' transfer number (0 aborts), get a driver through the driver dialog, ask for confirmation,
    ''' look up the entry store's stock-movement store, then call the service. Any refusal or
    ''' failure returns False before the local row changes.
    ''' </summary>
    Public Function receber_transferencia_para_virtual(ByVal wn_codpedido As Integer, ByVal wn_codlojasaida As Integer, ByVal wn_codlojaentrada As Integer) As Boolean
        Dim wn_numtransf As Integer = retornar_numero_transferencia(wn_codpedido)
        If wn_numtransf = 0 Then
            Return False
        End If
        ' Reset before the dialog so that a True left over from an earlier use cannot count as
        ' confirmation if the dialog closes without confirming.
        stMotorista.confirma = False
        My.Forms.frmTransferenciaMotorista.ShowDialog()
        If Not stMotorista.confirma Then
            Return False
        End If
        If Not confirma("Receber", "Confirma Recebimento da Transferência nº " & CStr(wn_numtransf) & " ?") Then
            Return False
        End If
        ' LojaMovEstoque of the entry store is looked up in the local loja table by its codigo and
        ' sent along with both store codes.
        Dim wn_lojamovestoque As Integer = CInt(find_dataset(dsPedido.Tables("loja"), "codigo", "LojaMovEstoque", wn_codlojaentrada))
        Dim wb_retorno As Boolean = True
        Dim tbw_ As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbw_ = WebServiceLocal.frmMP_RecebimentoTransferenciaVirtual(wn_wregcliente, wn_numtransf, stUsuario.codigo, stMotorista.codigo, wn_codlojasaida, wn_codlojaentrada, wn_lojamovestoque, wn_codpedido)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tbw_ = svc.frmMP_RecebimentoTransferenciaVirtual(wn_wregcliente, wn_numtransf, stUsuario.codigo, stMotorista.codigo, wn_codlojasaida, wn_codlojaentrada, wn_lojamovestoque, wn_codpedido)
            Catch ex As Exception
                wb_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wb_retorno Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tbw_.Rows(0)("vf") = False Then
            erro_comum(CStr(tbw_.Rows(0)("mensagem")))
            Return False
        End If
        ' On success the focused row is set locally to status 9, with the entry store as the
        ' action store, without reloading the order from the server.
        With dsPedido.Tables("mp_pedido").Rows(wn_linhadev(GridView1))
            .Item("cod_status") = 9
            .Item("cod_lojaacao") = wn_codlojaentrada
        End With
        Return True
    End Function

End Class
