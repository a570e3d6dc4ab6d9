' Loads the client's marketplace orders and their lookup tables into dsPedido, either through
' WebServiceLocal when wc_tipoacesso is "D" or through the SOAP client otherwise, and binds them
' to the grid. Each order then gets an issuing store through a three-level fallback. The user
' ticks orders and issues NF-e or content declarations in batch, and each order's outcome is
' written into its mensagem column. DANFE label printing later selects orders by that exact
' message text, fetches their note codes, fills tbDanfeEtq and opens frmMP_ImprimeDanfeEtiqueta.
' Every method reads and writes the shared dsPedido.
Imports DevExpress.XtraBars

Public Class frmMP_AutoEmissaoNFELote

    ''' <summary>
    ''' Shared by every method; carregar_pedidos replaces it, and the code expects the tables
    ''' mp_pedido, loja, mp_canal, mp_contacanal and mp_parametros.
    ''' </summary>
    Dim dsPedido As New DataSet
    ''' <summary>
    ''' Holds one Int32 column "codigo" with the cod_notavenda of each order whose NF-e was issued;
    ''' it is rebuilt on every label-print click.
    ''' </summary>
    Public tbDanfeEtq As New DataTable("danfe")

    Private Sub frmMP_AutoEmissaoNFELote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The saved grid layout is restored under the form's name, the same key used by the save
        ' and delete buttons.
        Call carregar_layout_grid(GridView1, Me.Name)

        ' If loading fails, the form is disposed so it never stays open without data.
        If Not carregar_pedidos() Then
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_pedidos() As Boolean
        Try
            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsPedido = WebServiceLocal.frmMP_CarregaPedidosEmissaoNFELote(wn_wregcliente)
            Else
                Dim wcONT As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcONT = criar_obj_web(0)
                dsPedido = wcONT.frmMP_CarregaPedidosEmissaoNFELote(wn_wregcliente)
            End If
            Call fechar_aguardando()

            ' A result with no tables is treated as a failed query; otherwise the named tables are
            ' assumed to be present.
            If dsPedido.Tables.Count = 0 Then
                Call erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            MppedidoBindingSource.DataSource = dsPedido.Tables("mp_pedido")
            LojaBindingSource.DataSource = dsPedido.Tables("loja")
            MpcanalBindingSource.DataSource = dsPedido.Tables("mp_canal")
            MpstatuspedidoBindingSource.DataSource = dsPedido.Tables("mp_statuspedido")

            ' Must run after dsPedido is assigned, because it reads the mp_contacanal, mp_canal
            ' and loja tables from it.
            Call determinar_emissor_exclusivo()

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets emissorexclusivo per order from the first level that yields a name: the channel
    ''' account, then the channel, then the single NF-e-issuing store. Example: channel 3 with
    ''' account "X" has no store set in mp_contacanal, so "" is returned; mp_canal row 3 points to
    ''' store 7, so store 7's fantasia is used. If every level returns "", the row keeps the value
    ''' it had.
    ''' </summary>
    Public Function determinar_emissor_exclusivo() As Boolean
        Dim pos As Integer
        Dim wc_codemissor As String = ""

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                wc_codemissor = ""

                If .Item("conta_canal") <> "" Then
                    wc_codemissor = buscar_emissor_para_contacanal(.Item("cod_canal"), .Item("conta_canal"))

                    If wc_codemissor <> "" Then
                        .Item("emissorexclusivo") = wc_codemissor
                    End If
                End If

                If wc_codemissor = "" Then
                    wc_codemissor = buscar_emissor_para_canal(.Item("cod_canal"))

                    If wc_codemissor <> "" Then
                        .Item("emissorexclusivo") = wc_codemissor
                    End If
                End If

                If wc_codemissor = "" Then
                    wc_codemissor = buscar_emissor_geral_loja_unica()

                    If wc_codemissor <> "" Then
                        .Item("emissorexclusivo") = wc_codemissor
                    End If
                End If
            End With
        Next

        Return True
    End Function

    Public Function buscar_emissor_para_contacanal(wn_codcanal As Integer, wc_contacanal As String) As String
        Dim pos As Integer
        Dim wc_codemissor As String = ""

        ' The first row matching both channel and account ends the loop, even when its store is
        ' null. In that case "" is returned and the caller falls back to the channel level.
        For pos = 0 To dsPedido.Tables("mp_contacanal").Rows.Count - 1
            With dsPedido.Tables("mp_contacanal").Rows(pos)
                If .Item("cod_canal") = wn_codcanal And .Item("descricao") = wc_contacanal Then
                    If Not IsDBNull(.Item("cod_lojaemissaonfe")) Then
                        ' The loja table, the columns codigo and fantasia, and the store code are
                        ' passed to find_dataset; whatever it returns becomes the issuer value.
                        wc_codemissor = find_dataset(dsPedido.Tables("loja"), "codigo", "fantasia", .Item("cod_lojaemissaonfe"))
                    End If

                    Exit For
                End If
            End With
        Next

        Return wc_codemissor
    End Function

    Public Function buscar_emissor_para_canal(wn_codcanal As Integer) As String
        Dim pos As Integer
        Dim wc_codemissor As String = ""

        ' Same lookup as the account level, keyed only on mp_canal.codigo, with the first match
        ' ending the search.
        For pos = 0 To dsPedido.Tables("mp_canal").Rows.Count - 1
            With dsPedido.Tables("mp_canal").Rows(pos)
                If .Item("codigo") = wn_codcanal Then
                    If Not IsDBNull(.Item("cod_lojaemissaonfe")) Then
                        wc_codemissor = find_dataset(dsPedido.Tables("loja"), "codigo", "fantasia", .Item("cod_lojaemissaonfe"))
                    End If

                    Exit For
                End If
            End With
        Next

        Return wc_codemissor
    End Function

    ''' <summary>
    ''' Counts stores with emitenfemp True and returns a name only when exactly one store qualifies.
    ''' Zero or two flagged stores both yield "", which leaves the order without an issuer.
    ''' </summary>
    Public Function buscar_emissor_geral_loja_unica() As String
        Dim pos As Integer
        Dim qt_emissor As Integer = 0
        Dim wc_codlojaemissor As String = ""
        Dim wc_emissorgeral As String = ""

        For pos = 0 To dsPedido.Tables("loja").Rows.Count - 1
            With dsPedido.Tables("loja").Rows(pos)
                If .Item("emitenfemp") = True Then
                    wc_codlojaemissor = .Item("fantasia")
                    qt_emissor += 1
                End If
            End With
        Next

        If qt_emissor = 1 Then
            wc_emissorgeral = wc_codlojaemissor
        End If

        Return wc_emissorgeral
    End Function

    Private Sub cmdEmissaoLote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdEmissaoLote.ItemClick
        ' Commits a pending checkbox edit in the grid, so the emitir values are current before
        ' they are counted.
        GridView1.PostEditor()

        ' consiste_campos returns the selected count, so 0 aborts; consiste_emissor returns 0 or
        ' -1, so only 0 aborts.
        If consiste_campos() = 0 Then
            Exit Sub
        End If

        If consiste_emissor() = 0 Then
            Exit Sub
        End If

        If Not confirma("Emitir", "Confirma emissão da NF-e em lote ?") Then
            Exit Sub
        End If
        Call looping_emissao("N")
    End Sub

    Private Sub cmdDeclaracao_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDeclaracao.ItemClick
        GridView1.PostEditor()

        ' The declaration path skips consiste_emissor, so orders without an issuer can still be
        ' sent here.
        If consiste_campos() = 0 Then
            Exit Sub
        End If

        If Not confirma("Emitir", "Confirma emissão da Declaração de Conteúdo em lote ?") Then
            Exit Sub
        End If
        Call looping_emissao("D")
    End Sub

    Public Function looping_emissao(wc_tipofatura As String) As Boolean
        Dim pos As Integer
        Dim tbRet As New DataTable

        ' Set once on the shared stMarketPlace structure before any order is processed.
        stMarketPlace.confirmapedido = True

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                If .Item("emitir") = True Then
                    tbRet.Rows.Clear()
                    tbRet.Columns.Clear()

                    ' Called once per ticked order with its codigo, the type "N" or "D", and True;
                    ' the first row of the result must carry the columns vf and mensagem.
                    tbRet = automatizacao_status.MP_AutoEmissaoNFE(.Item("codigo"), wc_tipofatura, True)

                    ' On failure the service's message is shown in the row. The success strings
                    ' are compared literally in carregar_codigonfe and
                    ' consiste_impressao_danfeetiqueta, so changing the NF-e text breaks label
                    ' selection. The declaration text never matches there.
                    If tbRet.Rows(0).Item("vf") = False Then
                        .Item("mensagem") = tbRet.Rows(0).Item("mensagem")
                    Else
                        If wc_tipofatura = "N" Then
                            .Item("mensagem") = "NF-e Emitida com Sucesso."
                        Else
                            .Item("mensagem") = "Declaração Emitida com Sucesso."
                        End If
                    End If
                End If
            End With
        Next

        ' Marks the message edits as accepted, then redraws the grid so the results appear.
        dsPedido.Tables("mp_pedido").AcceptChanges()
        GridView1.RefreshData()

        Return True
    End Function

    Private Sub cmdDanfeEtiqueta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDanfeEtiqueta.ItemClick
        ' Runs first so cod_notavenda is filled before the label list is built from it.
        Call carregar_codigonfe()

        If Not consiste_impressao_danfeetiqueta() Then
            Exit Sub
        End If

        ' Reads row 0 of mp_parametros, which must exist once the load has succeeded.
        stMarketPlace.codigolojavirtual = dsPedido.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")
        stMarketPlace.imprimiritensdanfeetq = dsPedido.Tables("mp_parametros").Rows(0).Item("itemdanfeetiqueta")
        stMarketPlace.nomeform = Me.Name

        frmMP_ImprimeDanfeEtiqueta.ShowDialog()
    End Sub

    Public Function carregar_codigonfe() As Boolean
        Dim pos As Integer

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                ' Only rows showing NF-e success are touched, with one web call per row; a lookup
                ' that fails stores 0.
                If .Item("mensagem") <> "" Then
                    If .Item("mensagem") = "NF-e Emitida com Sucesso." Then
                        .Item("cod_notavenda") = retorna_codigo_nfe(.Item("codigo"))
                    End If
                End If
            End With
        Next

        dsPedido.Tables("mp_pedido").AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Queries mp_pedido for the cod_notavenda of one order code. It returns 0 when the result is
    ''' empty, the value is null or the call throws, and no error is shown.
    ''' </summary>
    Public Function retorna_codigo_nfe(wn_codigopedido As Integer) As Integer
        Dim tbAuxiliar As New DataTable
        Dim wn_codnota As Integer = 0

        Try
            Call exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbAuxiliar = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido", "cod_notavenda",
                            "codigo", "", "codigo", wn_codigopedido)
            Else
                Dim wcONT As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wcONT = criar_obj_web(0)
                tbAuxiliar = wcONT.carrega_cadastro_padrao_int_2order(wn_wregcliente, "mp_pedido", "cod_notavenda",
                                                "codigo", "", "codigo", wn_codigopedido)
            End If
            Call fechar_aguardando()

            If Not tb_Vazia(tbAuxiliar) Then
                If tbAuxiliar.Rows.Count <> 0 Then
                    If Not IsDBNull(tbAuxiliar.Rows(0).Item("cod_notavenda")) Then
                        wn_codnota = tbAuxiliar.Rows(0).Item("cod_notavenda")
                    End If
                End If
            End If
        Catch ex As Exception
            Call fechar_aguardando()
            wn_codnota = 0
        End Try

        Return wn_codnota
    End Function

    Public Function consiste_impressao_danfeetiqueta() As Boolean
        Dim pos As Integer

        ' The table persists between clicks, so the column is added only once and the rows are
        ' cleared each time.
        If tbDanfeEtq.Columns.Count = 0 Then
            tbDanfeEtq.Columns.Add("codigo", GetType(System.Int32))
        End If

        tbDanfeEtq.Rows.Clear()

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                If .Item("mensagem") <> "" Then
                    If .Item("mensagem") = "NF-e Emitida com Sucesso." Then
                        If Not IsDBNull(.Item("cod_notavenda")) Then
                            ' A zero code, which retorna_codigo_nfe returns on any failure, is
                            ' left out of the list.
                            If .Item("cod_notavenda") <> 0 Then
                                tbDanfeEtq.Rows.Add()
                                tbDanfeEtq.Rows(tbDanfeEtq.Rows.Count - 1).Item("codigo") = .Item("cod_notavenda")
                            End If
                        End If
                    End If
                End If
            End With
        Next

        tbDanfeEtq.AcceptChanges()

        ' Returning False makes the click handler stop before the print dialog opens.
        If tbDanfeEtq.Rows.Count = 0 Then
            Call mensagem("Atenção!", "Não existem notas para os pedidos selecionados.")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns the number of ticked orders, and the callers use that number as a pass/fail flag.
    ''' </summary>
    Public Function consiste_campos() As Integer
        Dim qtde_selecionada As Integer = 0
        Dim pos As Integer

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                If .Item("emitir") = True Then
                    qtde_selecionada += 1
                End If
            End With
        Next

        If qtde_selecionada = 0 Then
            Call mensagem("Atenção!", "Você deve selecionar os pedido para emissão.")
        End If

        Return qtde_selecionada
    End Function

    ''' <summary>
    ''' Returns 0 at the first ticked order whose emissorexclusivo is empty, and -1 when all ticked
    ''' orders have one. Unticked orders are ignored.
    ''' </summary>
    Public Function consiste_emissor() As Integer
        Dim pos As Integer

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                If .Item("emitir") = True Then
                    If .Item("emissorexclusivo") = "" Then
                        Call mensagem("Atenção!", "Existe pedido sem emissor de NF-e definido.")
                        Return 0
                    End If
                End If
            End With
        Next

        Return -1
    End Function

    Private Sub cmdMarcar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdMarcar.ItemClick
        Call marcar_desmarca(True)
    End Sub

    Private Sub cmdDesmarcar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdDesmarcar.ItemClick
        Call marcar_desmarca(False)
    End Sub

    ''' <summary>
    ''' Loops over the underlying table, so every row is ticked or unticked, including rows hidden
    ''' by a grid filter.
    ''' </summary>
    Public Function marcar_desmarca(wl_marca As Boolean) As Boolean
        Dim pos As Integer

        For pos = 0 To dsPedido.Tables("mp_pedido").Rows.Count - 1
            With dsPedido.Tables("mp_pedido").Rows(pos)
                .Item("emitir") = wl_marca
            End With
        Next
        ' Marks the flag changes as accepted, as the other bulk edits here do.
        dsPedido.Tables("mp_pedido").AcceptChanges()

        Return True
    End Function

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        Call salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Call excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closing is done by disposing the form, the same as in the load failure path.
        Me.Dispose()
    End Sub
End Class
