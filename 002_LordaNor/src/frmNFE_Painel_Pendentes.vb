''' <summary>
''' Lists NF-e headers with status 2 for the user's store, or for all stores when the user has no
''' store, and lets the user emit the selected note or open the DANFE of one with status 3. On load
''' it restores the grid layout, fills the store and status lookup tables, then queries the notes;
''' if either load fails the form disposes itself. Every server call goes to WebServiceLocal when
''' the access mode is "D", and otherwise to the SOAP client returned by criar_obj_web(0). Emission
''' and printing pass their data through the shared stNFE and stMarketPlace structures, which are
''' filled before NFeEmitir or the DANFE form runs.
''' </summary>
Public Class frmNFE_Painel_Pendentes

    Dim tbLojas As New DataTable
    Dim tbStatus As New DataTable
    ''' <summary>
    ''' Replaced wholesale by each filter; grid rows are mapped back to it through wn_linhadev, and
    ''' emission writes results into it in place.
    ''' </summary>
    Public tbNotas As New DataTable
    Private Sub frmNFE_Painel_Pendentes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView1, Me.Name)
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        If filtrar_notas() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Returns False if the call throws or if either lookup comes back empty; the binding sources
    ''' are re-pointed only when both tables hold rows.
    ''' </summary>
    Public Function carrega_dataset() As Boolean
        tbLojas.Rows.Clear()
        tbStatus.Rows.Clear()
        Try
            exibir_aguardando()

            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbLojas = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbStatus = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")

            Else

                Dim webmarca As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                webmarca = criar_obj_web(0)
                tbLojas = webmarca.carrega_cadastro_padrao(wn_wregcliente, "loja", "codigo")
                tbStatus = webmarca.carrega_cadastro_padrao(wn_wregcliente, "nfe_status", "codigo")

            End If
            ' Runs on the success path and again in Catch, so the wait indicator opened above is
            ' closed whichever way the call ends.
            fechar_aguardando()
            If tb_Vazia(tbLojas) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            LojaBindingSource.DataSource = tbLojas
            NfestatusBindingSource.DataSource = tbStatus

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The return value is ignored because filtrar_notas has already reported any error through
    ''' erro_comum.
    ''' </summary>
    Private Sub cmdAtualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAtualizar.ItemClick
        filtrar_notas()
    End Sub
    ''' <summary>
    ''' Describes the query as six DataTables passed to the service: all nfe_cabec columns, status 2
    ''' and geradaemloja 0, plus the emitter filter, ordered by note number.
    ''' </summary>
    Public Function filtrar_notas() As Boolean

        Dim tbquery_tabelas As New Data.DataTable("tabelas")
        Dim tbquery_campos As New Data.DataTable("campos")
        Dim tbquery_join As New Data.DataTable("join")
        Dim tbquery_where As New Data.DataTable("where")
        Dim tbquery_order As New Data.DataTable("order")
        Dim tbquery_group As New Data.DataTable("group")

        tabelas_SELECT_criar(tbquery_tabelas, tbquery_campos, tbquery_join, tbquery_where, tbquery_order, tbquery_group)
        tabelas_SELECT_inserirtabela(tbquery_tabelas, "nfe_cabec", "nfe_cabec", 0)

        tabelas_SELECT_inserircampos(tbquery_campos, "nfe_cabec", "nfe_cabec.*")
        ' A cod_loja of 0 adds no emitter condition, so the list spans every store.
        If stUsuario.cod_loja <> 0 Then
            tabelas_SELECT_inserirwhere(tbquery_where, "nfe_cabec", "cod_emissor", "Int", stUsuario.cod_loja, Today, "", 0, False, "=")
        End If
        tabelas_SELECT_inserirwhere(tbquery_where, "nfe_cabec", "cod_status", "Int", 2, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(tbquery_where, "nfe_cabec", "geradaemloja", "Bit", 0, Today, "", 0, True, "=")
        tabelas_SELECT_inserirorder(tbquery_order, "nfe_cabec", "nfe_cabec.nota")

        ' The old rows are cleared before the call, so if it throws, the table still bound to the
        ' grid stays empty.
        tbNotas.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbNotas = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbquery_tabelas, tbquery_campos, tbquery_where, tbquery_join, tbquery_order, tbquery_group)
            Else
                Dim obj_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                obj_web = criar_obj_web(0)
                tbNotas = obj_web.select_tabelas_padrao_unica(wn_wregcliente, tbquery_tabelas, tbquery_campos, tbquery_where, tbquery_join, tbquery_order, tbquery_group)
            End If
            fechar_aguardando()
            NfecabecBindingSource.DataSource = tbNotas
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub cmdEmitirSEFAZ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEmitirSEFAZ.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Refuses any note whose cod_status is not 2, the status the message calls ready.
        Dim tbnota As DataRow = tbNotas.Rows(wn_linhadev(GridView1))
        If tbnota.Item("cod_status") <> 2 Then
            mensagem("Atenção!", "Apenas Notas Fiscais com Status de PRONTA podem ser emitidas.")
            Exit Sub
        Else
            tbnota = Nothing
        End If
        Dim pTbNota As DataRow = tbNotas.Rows(wn_linhadev(GridView1))
        stNFE.codemissor = pTbNota("cod_emissor")
        stNFE.codcfop = pTbNota("cod_cfop")
        stNFE.codnota = pTbNota("codigo")
        ' When transp_indefinido is True the carrier code sent is 0; otherwise it is the row's
        ' cod_transportadora.
        stNFE.codtransportadora = IIf(pTbNota("transp_indefinido") = True, 0, pTbNota("cod_transportadora"))
        stMarketPlace.nfe_auto_nota = pTbNota("nota")
        stMarketPlace.nfe_auto_serie = pTbNota("serie")
        stMarketPlace.nfe_auto_natop = pTbNota("natop")

        ' confirma and wl_visualizarINI are reset here so that values left in the shared structure
        ' by an earlier run are not reused.
        stNFE.confirma = False
        pTbNota = Nothing

        stNFE.wl_visualizarINI = False
        Dim tbArquivos As New DataTable
        tbArquivos = NFeRotinas.NFeEmitir(stNFE.codnota, "on")
        ' NFeEmitir reports through the first row of the table it returns: vf tells success, and
        ' mensagem holds the text shown on failure.
        If tbArquivos.Rows(0)("vf") = True Then
            Dim tbnotaX As DataRow = tbNotas.Rows(wn_linhadev(GridView1))
            ' Copies the status, access key, SEFAZ code and message, and emission date from stNFE
            ' into the grid row without a new query.
            tbnotaX.Item("cod_status") = stNFE.codstatus
            tbnotaX.Item("chaveacesso") = stNFE.chaveacesso
            tbnotaX.Item("codigosefaz") = stNFE.codigosefaz
            tbnotaX.Item("mensagemsefaz") = stNFE.mensagemsefaz
            tbnotaX.Item("dtemissao") = stNFE.dataemissao
            ' AcceptChanges marks the copied values as unchanged, so the row does not stay as a
            ' pending edit.
            tbnotaX.AcceptChanges()
            tbnotaX = Nothing
        Else
            mensagem("Erro", tbArquivos.Rows(0)("mensagem"))
        End If

    End Sub

    Private Sub cmdImprimirDanfe64_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirDanfe64.ItemClick
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim pTbNota As DataRow = tbNotas.Rows(wn_linhadev(GridView1))
        ' Only status 3, which the message calls issued, can be printed; the note code, access
        ' key, emitter and novopadrao flag go through stNFE before the modal DANFE form opens.
        If pTbNota.Item("cod_status") <> 3 Then
            mensagem("Atenção!", "Apenas Notas Fiscais com Status de EMITIDA podem ser impressas.")
            Exit Sub
        Else
            stNFE.codnota = pTbNota("codigo")
            stNFE.wc_imp_chaveacesso = pTbNota("chaveacesso")
            stNFE.codemissor = pTbNota("cod_emissor")
            stNFE.wl_novopadrao = pTbNota("novopadrao")
            pTbNota = Nothing
            frmNFE_DanfePDF.ShowDialog()
        End If


    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' Saves under the form name, the same key that carregar_layout_grid reads on load.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        Me.Dispose()
    End Sub
End Class
