' Loads marketplace orders received through receber_pedidos_pluggto into the local order store,
' and looks up invoice headers for an order. carregar_pedido_por_status fetches a pai/filho
' DataSet for one status and a date window built by criar_intervalo_plugg. It can check that
' DataSet with verificar_integridade_dataset, then passes each unacknowledged order to
' carregar_tabela_paifilho, which fills one-row header and item tables that gravar_pedido_lordanor
' saves. carregar_tabela_paifilho resolves the channel, delivery type, billing type and commission
' rule, then prices commission, freight and per-item fee through retornar_valores_apuracao. Every
' lookup reads the shared dsTabelas tables, so they must be loaded first.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports LordaNor.LocalServices
Imports LordaNor.webLordaNorRetaguarda

Partial Public Class frmMP_Pedidos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the invoice header row(s) for an order. When wn_codigonota is nonzero it filters by
    ''' the invoice code; otherwise it filters by the order code. wn_codcanal is not used in the
    ''' query. On failure it returns whatever tb_tabelanota holds at that moment, which may be an
    ''' empty table.
    ''' </summary>
    Public Function carregar_nfe(wn_codpedido As Integer, wn_codcanal As Integer, wn_codigonota As Integer) As DataTable
        Dim tbTabelaNota As New DataTable("tabelas")
        Dim tbCampoNota As New DataTable("campos")
        Dim tbJoinNota As New DataTable("join")
        Dim tbWhereNota As New DataTable("where")
        Dim tbOrderNota As New DataTable("order")
        Dim tbGroupNota As New DataTable("group")

        ' The six tables passed to tabelas_SELECT_criar describe the query (tables, fields, where,
        ' join, order, group), and the select service builds its statement from them. They must be
        ' created here before any insert helper adds rows to them.
        tabelas_SELECT_criar(tbTabelaNota, tbCampoNota, tbJoinNota, tbWhereNota, tbOrderNota, tbGroupNota)
        tabelas_SELECT_inserirtabela(tbTabelaNota, "nfe_cabec", "nfe_cabec", 0)
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "chaveacesso")
        ' Adds an empty string column to the result only to reserve a linkxml slot. The real link
        ' is written into it after the query returns.
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "cast('' as varchar) as linkxml")
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "nota")
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "serie")
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "dtemissao")
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "cod_cfop")
        tabelas_SELECT_inserircampos(tbCampoNota, "nfe_cabec", "cod_status")
        ' Zero means no invoice was chosen, so the search falls back to every invoice linked to
        ' the order through cod_pedidomp.
        If wn_codigonota <> 0 Then
            tabelas_SELECT_inserirwhere(tbWhereNota, "nfe_cabec", "codigo", "Int", wn_codigonota, Today, "", 0, False, "=")
        Else
            tabelas_SELECT_inserirwhere(tbWhereNota, "nfe_cabec", "cod_pedidomp", "Int", wn_codpedido, Today, "", 0, False, "=")
        End If


        Dim tb_tabelanota As New DataTable
        ' The FTP host is read before the Try block, so a missing mp_parametros row throws
        ' straight to the caller instead of reaching the error handler below.
        Dim wc_ftphost As String = dsTabelas.Tables("mp_parametros").Rows(0)("ftp_host")
        Dim wl_consultou As Boolean = False
        Try
            exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal in process. Any other mode sends the same
            ' query description to the remote SOAP service created by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tb_tabelanota = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbTabelaNota, tbCampoNota, tbWhereNota, tbJoinNota, tbOrderNota, tbGroupNota)
            Else
                Dim svc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                svc = criar_obj_web(0)
                tb_tabelanota = svc.select_tabelas_padrao_unica(wn_wregcliente, tbTabelaNota, tbCampoNota, tbWhereNota, tbJoinNota, tbOrderNota, tbGroupNota)
            End If

            fechar_aguardando()
            ' Marks that the query itself succeeded. After this point the Catch block stays
            ' silent, so a failure while building the link does not raise an error message.
            wl_consultou = True


            ' Only the first returned row gets a link, built from its access key and the FTP host.
            ' If the query returned no rows, this line throws and the empty table is returned
            ' without a message, because wl_consultou is already True.
            tb_tabelanota.Rows(0)("linkxml") = montar_link_publico_xml(tb_tabelanota.Rows(0)("chaveacesso"), wc_ftphost)
            ' AcceptChanges commits the link edit, so the row is no longer marked Modified when it
            ' is returned.
            tb_tabelanota.AcceptChanges()
        Catch ex As Exception
            fechar_aguardando()
            ' A message appears only when the service call failed, not when the link step failed.
            If wl_consultou = False Then
                erro_comum(Err.Description)
            End If
        End Try


        Return tb_tabelanota
    End Function

    ''' <summary>
    ''' The status combo can be used only while option value 1 is selected. Any other option
    ''' disables it.
    ''' </summary>
    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        If optStatus.EditValue = 1 Then
            cmbStatus.Enabled = True
        Else
            cmbStatus.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the date window sent to the order fetch as two yyyy-MM-dd dates joined by the literal
    ''' "to".
    ''' </summary>
    Public Function criar_intervalo_plugg() As String
        Dim wc_intervalo As String = ""
        Dim wc_dataini As String
        Dim wc_datafim As String

        ' Client registration 2054000 looks back 40 days; every other client looks back 7 days.
        ' Both windows end tomorrow, so orders created today are always included.
        Select Case wn_registrocliente

            Case 2054000

                wc_dataini = Today.AddDays(-40).ToString("yyyy-MM-dd")
                wc_datafim = Today.AddDays(1).ToString("yyyy-MM-dd")

            Case Else

                wc_dataini = Today.AddDays(-7).ToString("yyyy-MM-dd")
                wc_datafim = Today.AddDays(1).ToString("yyyy-MM-dd")

        End Select


        wc_intervalo = wc_dataini & "to" & wc_datafim


        Return wc_intervalo
    End Function

    ''' <summary>
    ''' Returns False when the fetch produced no tables, or when the consistency check fails.
    ''' Otherwise it returns True, even if some orders could not be mapped or saved.
    ''' </summary>
    Public Function carregar_pedido_por_status(wc_status As String, wc_intervalo As String) As Boolean
        Dim dsPedidos As New DataSet
        dsPedidos = receber_pedidos_pluggto(wc_status, wc_intervalo, tbCanalAux, wn_campo_originalid)
        If dsPedidos.Tables.Count = 0 Then
            Return False
        End If
        ' tbPai and tbFilho define the exact column set that gravar_pedido_lordanor receives.
        ' carregar_tabela_paifilho clears and refills them for each order, so one pair of tables
        ' is reused across the whole loop.
        Dim tbPai As New DataTable("pai")
        tbPai.Columns.Add("idplugg", GetType(String))
        tbPai.Columns.Add("original_id", GetType(String))
        tbPai.Columns.Add("dtcompra", GetType(DateTime))
        tbPai.Columns.Add("cod_canal", GetType(Integer))
        tbPai.Columns.Add("conta_canal", GetType(String))
        tbPai.Columns.Add("cod_status", GetType(Integer))
        tbPai.Columns.Add("vlsubtotal", GetType(Single))
        tbPai.Columns.Add("vlfrete", GetType(Single))
        tbPai.Columns.Add("vldesconto", GetType(Single))
        tbPai.Columns.Add("vloutras", GetType(Single))
        tbPai.Columns.Add("vltotal", GetType(Single))

        tbPai.Columns.Add("fcpf", GetType(String))
        tbPai.Columns.Add("fnome", GetType(String))
        tbPai.Columns.Add("fendereco", GetType(String))
        tbPai.Columns.Add("fnumero", GetType(String))
        tbPai.Columns.Add("fcomplemento", GetType(String))
        tbPai.Columns.Add("fbairro", GetType(String))
        tbPai.Columns.Add("fcidade", GetType(String))
        tbPai.Columns.Add("festado", GetType(String))
        tbPai.Columns.Add("fcep", GetType(String))
        tbPai.Columns.Add("fddd", GetType(String))
        tbPai.Columns.Add("ffone", GetType(String))


        tbPai.Columns.Add("enome", GetType(String))
        tbPai.Columns.Add("eendereco", GetType(String))
        tbPai.Columns.Add("enumero", GetType(String))
        tbPai.Columns.Add("ecomplemento", GetType(String))
        tbPai.Columns.Add("ebairro", GetType(String))
        tbPai.Columns.Add("ecidade", GetType(String))
        tbPai.Columns.Add("eestado", GetType(String))
        tbPai.Columns.Add("ecep", GetType(String))
        tbPai.Columns.Add("eddd", GetType(String))
        tbPai.Columns.Add("efone", GetType(String))


        tbPai.Columns.Add("cnpj", GetType(String))
        tbPai.Columns.Add("ie", GetType(String))

        tbPai.Columns.Add("descrtipoentrega", GetType(String))
        tbPai.Columns.Add("cod_contafull", GetType(Integer))

        tbPai.Columns.Add("vlapurarcomissao", GetType(Single))
        tbPai.Columns.Add("vlapurarfrete", GetType(Single))
        tbPai.Columns.Add("vlapurartaxaitem", GetType(Single))
        tbPai.Columns.Add("tipofatura", GetType(String))

        Dim tbFilho As New DataTable("filho")
        tbFilho.Columns.Add("sku", GetType(String))
        tbFilho.Columns.Add("descricao", GetType(String))
        tbFilho.Columns.Add("qtd", GetType(Integer))
        tbFilho.Columns.Add("preco", GetType(Single))

        ' Runs the automatic status-communication update before any order from this fetch is
        ' processed.
        automatizacao_status.mp_auto_atualizar_status_comunicacao_pedido()

        ' The consistency check runs only when the consistenciapedidovenda flag in mp_parametros
        ' is True. With the flag off, orders are processed without checking their items.
        If dsTabelas.Tables("mp_parametros").Rows(0).Item("consistenciapedidovenda") = True Then

            If verificar_integridade_dataset(dsPedidos) = False Then
                ' The dialog is shown only when the user description is "VELMEREX". In every case
                ' the method returns False.
                If VariaveisPublicas.stUsuario.descricao = "VELMEREX" Then
                    dsInconsistencia.Tables.Clear()
                    ' The copy replaces the reference that was just cleared, so the dialog gets
                    ' its own snapshot of the fetched orders.
                    dsInconsistencia = dsPedidos.Copy
                    frmMP_InconsistenciaPedidoVenda.ShowDialog()
                End If

                Return False
            End If
        End If


        Dim wn_x As Integer
        For wn_x = 0 To dsPedidos.Tables("pai").Rows.Count - 1
            Dim lrLinha As DataRow = dsPedidos.Tables("pai").Rows(wn_x)

            ' Rows already acknowledged are skipped. Only orders with ack False are mapped and
            ' saved.
            If lrLinha("ack") = False Then

                ' Status 1 is passed and messages are enabled. An order is saved only if mapping
                ' returned True; when mapping fails, that order is skipped and the loop goes on.
                If carregar_tabela_paifilho(wn_x, dsPedidos, tbPai, tbFilho, True, 1) Then
                    gravar_pedido_lordanor(tbPai, tbFilho, True)
                End If
            End If
            lrLinha = Nothing

        Next

        Return True

    End Function


    ''' <summary>
    ''' Copies order wn_linha of ds into row 0 of tbPai and its items into tbFilho. Both tables are
    ''' emptied first. Along the way it fills the delivery full-account, the billing type and the
    ''' commission/freight values. With wn_codstatus 9999 it stores status 1 and returns after the
    ''' header, leaving tbFilho empty. Any exception returns False, with a message only when
    ''' wl_mensagem is True.
    ''' </summary>
    Public Function carregar_tabela_paifilho(wn_linha As Integer, ds As DataSet, ByRef tbPai As DataTable, tbFilho As DataTable, wl_mensagem As Boolean, wn_codstatus As Integer) As Boolean
        Try
            tbPai.Rows.Clear()
            tbFilho.Rows.Clear()

            Dim wn_codcanal As Integer = 0
            Dim wc_conta_canal As String = ""
            Dim wc_descricao_tipoentrega As String = ""
            Dim wc_keydim As String = ""
            Dim wc_keysku As String = ""
            Dim lrLinha As DataRow = ds.Tables("pai").Rows(wn_linha)

            ' wc_keydim is looked up from mp_contacanal using the order's conta_canal; later this
            ' text is removed from each item SKU. When the lookup gives "", the SKUs are left
            ' unchanged.
            wc_keydim = Rotinas.find_dataset_string_string(dsTabelas.Tables("mp_contacanal"), "descricao", "excluir_string", lrLinha("conta_canal"))
            wn_codcanal = retornar_canal(lrLinha("marketplace"))
            ' An order whose marketplace maps to no channel (code 0) is rejected before any row is
            ' added, so tbPai stays empty.
            If wn_codcanal = 0 Then
                Return False
            End If

            wc_descricao_tipoentrega = retornar_tipo_entrega(lrLinha("delivery_type"))


            tbPai.Rows.Add()
            tbPai.Rows(0)("idplugg") = lrLinha("id")
            ' Text fields are cut with Mid to fixed lengths, and names and addresses are also
            ' uppercased. For example, a 40-character original_id keeps only its first 30
            ' characters.
            tbPai.Rows(0)("original_id") = Mid(lrLinha("original_id"), 1, 30)

            tbPai.Rows(0)("dtcompra") = lrLinha("dtcriacao")
            tbPai.Rows(0)("cod_canal") = wn_codcanal
            tbPai.Rows(0)("conta_canal") = lrLinha("conta_canal")
            ' The 9999 mode still stores a real status of 1. Any other code is stored as given.
            tbPai.Rows(0)("cod_status") = IIf(wn_codstatus = 9999, 1, wn_codstatus)
            tbPai.Rows(0)("vlsubtotal") = lrLinha("subtotal")
            tbPai.Rows(0)("vlfrete") = lrLinha("frete")
            tbPai.Rows(0)("vldesconto") = lrLinha("desconto")
            tbPai.Rows(0)("vloutras") = lrLinha("outras")
            tbPai.Rows(0)("vltotal") = lrLinha("total")

            tbPai.Rows(0)("fcpf") = lrLinha("fcpf")
            tbPai.Rows(0)("fnome") = UCase(Mid(lrLinha("fnome"), 1, 100))
            tbPai.Rows(0)("fendereco") = UCase(Mid(lrLinha("fendereco"), 1, 100))
            tbPai.Rows(0)("fnumero") = UCase(Mid(lrLinha("fnumero"), 1, 20))
            tbPai.Rows(0)("fcomplemento") = UCase(Mid(lrLinha("fcomplemento"), 1, 50))
            tbPai.Rows(0)("fbairro") = UCase(Mid(lrLinha("fbairro"), 1, 50))
            tbPai.Rows(0)("fcidade") = UCase(Mid(lrLinha("fcidade"), 1, 50))
            tbPai.Rows(0)("festado") = UCase(retornar_estado(lrLinha("festado")))
            tbPai.Rows(0)("fcep") = lrLinha("fcep")
            tbPai.Rows(0)("fddd") = Mid(lrLinha("fddd"), 1, 2)
            tbPai.Rows(0)("ffone") = Mid(lrLinha("ffone"), 1, 10)

            tbPai.Rows(0)("enome") = UCase(Mid(lrLinha("enome"), 1, 100))
            tbPai.Rows(0)("eendereco") = UCase(Mid(lrLinha("eendereco"), 1, 100))
            tbPai.Rows(0)("enumero") = UCase(Mid(lrLinha("enumero"), 1, 20))
            tbPai.Rows(0)("ecomplemento") = UCase(Mid(lrLinha("ecomplemento"), 1, 50))
            tbPai.Rows(0)("ebairro") = UCase(Mid(lrLinha("ebairro"), 1, 50))
            tbPai.Rows(0)("ecidade") = UCase(Mid(lrLinha("ecidade"), 1, 50))
            tbPai.Rows(0)("eestado") = UCase(retornar_estado(lrLinha("eestado")))
            tbPai.Rows(0)("ecep") = lrLinha("ecep")
            tbPai.Rows(0)("eddd") = Mid(lrLinha("eddd"), 1, 2)
            tbPai.Rows(0)("efone") = Mid(lrLinha("efone"), 1, 10)

            tbPai.Rows(0)("cnpj") = lrLinha("cnpj")
            tbPai.Rows(0)("ie") = lrLinha("ie")

            tbPai.Rows(0)("descrtipoentrega") = wc_descricao_tipoentrega

            ' These defaults hold when no full-account or rule is found. tipofatura starts as "N"
            ' and changes to "D" only in the branch below.
            tbPai.Rows(0)("cod_contafull") = 0
            tbPai.Rows(0)("vlapurarcomissao") = 0
            tbPai.Rows(0)("vlapurarfrete") = 0
            tbPai.Rows(0)("vlapurartaxaitem") = 0
            tbPai.Rows(0)("tipofatura") = "N"


            lrLinha = Nothing
            wc_conta_canal = tbPai.Rows(0)("conta_canal")
            wc_descricao_tipoentrega = tbPai.Rows(0)("descrtipoentrega")
            Dim wn_x As Integer
            ' Finds the first mp_contafull row matching channel, account description and delivery
            ' description, and stops there. When none matches, cod_contafull stays 0.
            For wn_x = 0 To dsTabelas.Tables("mp_contafull").Rows.Count - 1
                Dim lrLinhaFull As DataRow = dsTabelas.Tables("mp_contafull").Rows(wn_x)
                If lrLinhaFull("cod_canal") = wn_codcanal And lrLinhaFull("descrica_conta") = wc_conta_canal _
                    And lrLinhaFull("descricao_full") = wc_descricao_tipoentrega Then
                    tbPai.Rows(0)("cod_contafull") = lrLinhaFull("codigo")
                    Exit For
                End If
                lrLinhaFull = Nothing
            Next

            ' A full-account match always sets billing type "D". Without one, "D" is set only if
            ' the channel's delivery type appears in mp_tipoentregadeclaracao.
            If tbPai.Rows(0)("cod_contafull") <> 0 Then
                tbPai.Rows(0)("tipofatura") = "D"
            Else
                'Retorna se o tipo entrega do canal possui declaração, caso sim (existir algum registro tabela mp_tipoentregadeclaracao)
                'o tipo de fatura será preenchido com D
                Dim wl_temdeclaracao As Boolean = tipo_entrega_com_declaracao(wn_codcanal, wc_descricao_tipoentrega)
                If wl_temdeclaracao = True Then
                    tbPai.Rows(0)("tipofatura") = "D"
                End If
            End If

            Dim wn_codregra As Integer = 0
            Dim wl_achou As Boolean = False
            Dim wn_vlapurarcomissao As Single = 0
            Dim wn_vlapurarfrete As Single = 0
            Dim wn_vlapurartaxaitem As Single = 0
            Dim wn_codcontacanal As Integer = 0

            ' The rule is chosen in three steps, and each step runs only if the one before found
            ' nothing: the full-account's rule, then the channel account's rule, then the
            ' channel's own rule. A code of 0 at every step leaves the apuração values at 0.
            If wl_achou = False Then
                If tbPai.Rows(0)("cod_contafull") <> 0 Then
                    wn_codregra = retonar_regra(dsTabelas.Tables("mp_contafull"), tbPai.Rows(0)("cod_contafull"))
                    If wn_codregra <> 0 Then
                        wl_achou = True
                    End If
                End If
            End If

            If wl_achou = False Then
                wn_codcontacanal = 0

                For wn_x = 0 To dsTabelas.Tables("mp_contacanal").Rows.Count - 1
                    Dim lrLinhaContaCanal As DataRow = dsTabelas.Tables("mp_contacanal").Rows(wn_x)
                    If lrLinhaContaCanal("cod_canal") = wn_codcanal And lrLinhaContaCanal("descricao") = wc_conta_canal Then
                        wn_codcontacanal = lrLinhaContaCanal("codigo")
                        Exit For
                    End If
                    lrLinhaContaCanal = Nothing
                Next

                If wn_codcontacanal <> 0 Then
                    wn_codregra = retonar_regra(dsTabelas.Tables("mp_contacanal"), wn_codcontacanal)
                    If wn_codregra <> 0 Then
                        wl_achou = True
                    End If
                End If
            End If

            If wl_achou = False Then
                wn_codregra = retonar_regra(dsTabelas.Tables("mp_canal"), wn_codcanal)
                If wn_codregra <> 0 Then
                    wl_achou = True
                End If
            End If

            If wn_codregra <> 0 Then


                Dim wn_qtditens As Integer = 0

                ' The per-item fee uses the total quantity across all of this order's items,
                ' matched by chave. For example, items with qty 2 and 1 give wn_qtditens 3.
                For wn_x = 0 To ds.Tables("filho").Rows.Count - 1
                    Dim lrLinhaFilho As DataRow = ds.Tables("filho").Rows(wn_x)

                    If lrLinhaFilho("chave") = ds.Tables("pai").Rows(wn_linha).Item("chave") Then
                        wn_qtditens = wn_qtditens + lrLinhaFilho("qtd")
                    End If
                    lrLinhaFilho = Nothing
                Next

                Dim tbValores As New DataTable
                ' The product base is the subtotal minus the discount. For example, a subtotal of
                ' 200 with a discount of 20 gives 180, while the total-order base takes vltotal as
                ' is.
                Dim wn_valorbaseprodutos As Single = tbPai.Rows(0)("vlsubtotal") - tbPai.Rows(0)("vldesconto")
                Dim wn_valorbasetotalpedido As Single = tbPai.Rows(0)("vltotal")

                tbValores = retornar_valores_apuracao(wn_codregra, wn_valorbaseprodutos, wn_valorbasetotalpedido, wn_qtditens)

                tbPai.Rows(0)("vlapurarcomissao") = tbValores.Rows(0)("vlapurarcomissao")
                tbPai.Rows(0)("vlapurarfrete") = tbValores.Rows(0)("vlapurarfrete")
                tbPai.Rows(0)("vlapurartaxaitem") = tbValores.Rows(0)("vlapurartaxaitem")

            End If


            ' In 9999 mode the caller needs only the header and its computed values, so items are
            ' not copied.
            If wn_codstatus = 9999 Then
                Return True
            End If

            For wn_x = 0 To ds.Tables("filho").Rows.Count - 1
                Dim lrFilho As DataRow = ds.Tables("filho").Rows(wn_x)

                If lrFilho("chave") = ds.Tables("pai").Rows(wn_linha).Item("chave") Then
                    wc_keysku = lrFilho("sku")
                    ' Removes every occurrence of the account's exclusion text from the SKU. For
                    ' example, with wc_keydim "-X", the SKU "AB-X" becomes "AB".
                    If wc_keydim <> "" Then
                        wc_keysku = wc_keysku.Replace(wc_keydim, "")
                    End If
                    tbFilho.Rows.Add()
                    tbFilho.Rows(tbFilho.Rows.Count - 1)("sku") = wc_keysku
                    tbFilho.Rows(tbFilho.Rows.Count - 1)("descricao") = lrFilho("descricao")
                    tbFilho.Rows(tbFilho.Rows.Count - 1)("qtd") = lrFilho("qtd")
                    tbFilho.Rows(tbFilho.Rows.Count - 1)("preco") = lrFilho("preco")
                End If
                lrFilho = Nothing
            Next


            Return True


        Catch ex As Exception
            If wl_mensagem = True Then
                erro_comum(Err.Description)
            End If
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Returns True when any mp_tipoentregadeclaracao row has this channel and delivery
    ''' description, and False for an empty table or no match.
    ''' </summary>
    Public Function tipo_entrega_com_declaracao(wn_codcanal As Integer, wc_descricao As String) As Boolean
        Dim wl_retorno As Boolean = False

        Dim wn_x As Integer
        For wn_x = 0 To dsTabelas.Tables("mp_tipoentregadeclaracao").Rows.Count - 1
            Dim lrTipoEntrega As DataRow = dsTabelas.Tables("mp_tipoentregadeclaracao").Rows(wn_x)
            If lrTipoEntrega("cod_canal") = wn_codcanal And lrTipoEntrega("descricao") = wc_descricao Then
                wl_retorno = True
                Exit For
            End If
            lrTipoEntrega = Nothing
        Next

        Return wl_retorno

    End Function

    ''' <summary>
    ''' Returns cod_regra from the first row of tb whose codigo equals wn_codigo. It returns 0 when
    ''' nothing matches or when that row's cod_regra is DBNull, and callers read 0 as "no rule".
    ''' </summary>
    Public Function retonar_regra(ByVal tb As DataTable, wn_codigo As Integer) As Integer
        Dim wn_codigoregra As Integer = 0
        Dim wn_x As Integer
        For wn_x = 0 To tb.Rows.Count - 1
            Dim lrLinha As DataRow = tb.Rows(wn_x)
            If lrLinha("codigo") = wn_codigo Then
                If Not IsDBNull(lrLinha("cod_regra")) Then
                    wn_codigoregra = lrLinha("cod_regra")
                End If
                Exit For
            End If
            lrLinha = Nothing
        Next
        Return wn_codigoregra
    End Function

    ''' <summary>
    ''' Returns a one-row table with commission, freight and per-item fee for a rule. A value stays
    ''' 0 when no regra row or no freight band matches. The math is done in Double and stored in
    ''' Single columns.
    ''' </summary>
    Public Function retornar_valores_apuracao(wn_codregra As Integer, wn_valorbaseprodutos As Single, wn_valorbasetotalpedido As Single, wn_qtditens As Integer) As DataTable
        Dim tb As New DataTable
        tb.Columns.Add("vlapurarcomissao", GetType(Single))
        tb.Columns.Add("vlapurarfrete", GetType(Single))
        tb.Columns.Add("vlapurartaxaitem", GetType(Single))

        Dim wn_vlapurarcomissao As Double = 0
        Dim wn_vlapurarfrete As Double = 0
        Dim wn_vlapurartaxaitem As Double = 0

        Dim wn_x As Integer
        For wn_x = 0 To dsTabelas.Tables("mp_regracomissao").Rows.Count - 1
            Dim lrRegraComissao As DataRow = dsTabelas.Tables("mp_regracomissao").Rows(wn_x)
            If lrRegraComissao("codigo") = wn_codregra Then
                ' Base-calculation code 1 applies the percentage to the product base; any other
                ' code applies it to the order total. For example, a 10 percent commission on a
                ' product base of 180 gives 18.
                If lrRegraComissao("codbasecalculo") = 1 Then  ' Produto

                    wn_vlapurarcomissao = (wn_valorbaseprodutos * lrRegraComissao("comissao")) / 100
                Else
                    wn_vlapurarcomissao = (wn_valorbasetotalpedido * lrRegraComissao("comissao")) / 100
                End If
                Exit For
            End If
            lrRegraComissao = Nothing
        Next

        For wn_x = 0 To dsTabelas.Tables("mp_regrafrete").Rows.Count - 1
            Dim lrRegraFrete As DataRow = dsTabelas.Tables("mp_regrafrete").Rows(wn_x)
            If lrRegraFrete("cod_regra") = wn_codregra Then
                ' The band is inclusive at both ends and is tested against the product base, not
                ' the order total. The first matching band wins. For example, a band of 0 to
                ' 199.99 with taxaitem 2 and 3 items gives freight valorfrete and a fee of 6.
                If wn_valorbaseprodutos >= lrRegraFrete("faixainicio") And wn_valorbaseprodutos <= lrRegraFrete("faixafinal") Then
                    wn_vlapurarfrete = lrRegraFrete("valorfrete")
                    If lrRegraFrete("taxaitem") <> 0 Then
                        wn_vlapurartaxaitem = wn_qtditens * lrRegraFrete("taxaitem")
                    End If
                    Exit For
                End If
            End If
            lrRegraFrete = Nothing
        Next

        tb.Rows.Add()
        tb.Rows(0)("vlapurarcomissao") = wn_vlapurarcomissao
        tb.Rows(0)("vlapurarfrete") = wn_vlapurarfrete
        tb.Rows(0)("vlapurartaxaitem") = wn_vlapurartaxaitem

        Return tb

    End Function


    ''' <summary>
    ''' Trims the incoming delivery type and turns blank into "(vazio)". It then maps the value from
    ''' descricao_api to descricao_net, and an unmapped value is returned trimmed.
    ''' </summary>
    Public Function retornar_tipo_entrega(wc_tipoentregaplugg As String) As String
        Dim wc_tipoentrega As String
        wc_tipoentrega = Trim(wc_tipoentregaplugg)
        If wc_tipoentrega = "" Then
            wc_tipoentrega = "(vazio)"
        End If

        Dim wn_x As Integer
        For wn_x = 0 To dsTabelas.Tables("mp_tipoentrega").Rows.Count - 1
            Dim lrTipoEntre As DataRow = dsTabelas.Tables("mp_tipoentrega").Rows(wn_x)
            If lrTipoEntre("descricao_api") = wc_tipoentrega Then
                wc_tipoentrega = lrTipoEntre("descricao_net")
                Exit For
            End If
            lrTipoEntre = Nothing
        Next

        Return wc_tipoentrega

    End Function

    ''' <summary>
    ''' Returns False as soon as verificar_filho_pedido rejects any order, checked in row order. An
    ''' empty pai table gives True.
    ''' </summary>
    Public Function verificar_integridade_dataset(dsPedidos As DataSet) As Boolean
        Dim wl_integridade As Boolean = True
        Dim wn_x As Integer
        For wn_x = 0 To dsPedidos.Tables("pai").Rows.Count - 1
            Dim lrLinha As DataRow = dsPedidos.Tables("pai").Rows(wn_x)
            If verificar_filho_pedido(dsPedidos, wn_x, lrLinha("chave")) = False Then
                wl_integridade = False
                Exit For
            End If
            lrLinha = Nothing

        Next


        Return wl_integridade

    End Function

End Class
