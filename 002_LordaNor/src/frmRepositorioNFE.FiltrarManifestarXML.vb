' Drives a screen that lists stored electronic invoice (NF-e) records and acts on the selected
' one. filtrar_repositorio fills tbRepositorio, and the grid reads it through
' RepositorionfeBindingSource; the toolbar handlers then read the focused grid row back from that
' table. The fetch and the manifest update both pick their backend from wc_tipoacesso: "D" goes
' through WebServiceLocal, any other value through a SOAP client from criar_obj_web. Acknowledging
' an invoice sends the event through ACBr, then writes the new status to the database, then
' patches the in-memory row.
Partial Public Class frmRepositorioNFE
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the query succeeds and the table is rebound, and False after showing the
    ''' error. Both dates lose their time part, and both bounds are inclusive. For example, 01/03 to
    ''' 31/03 keeps records dated on either end day.
    ''' </summary>
    Public Function filtrar_repositorio() As Boolean
        Dim wn_tipoperiodo As Integer = optTipoPeriodo.EditValue
        Dim wd_inicio As Date = dtInicio.DateTime
        Dim wd_final As Date = dtFinal.DateTime
        wd_inicio = data_sem_hora(wd_inicio)
        wd_final = data_sem_hora(wd_final)
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        tabelas_SELECT_inserirtabela(tabelas, "repositorio_nfe", "repositorio_nfe", 0)
        tabelas_SELECT_inserircampos(campos, "repositorio_nfe", "repositorio_nfe.*")
        ' Option 1 filters and sorts by inclusion date. Any other option value uses the emission
        ' date, so option 0 and unexpected values behave the same way.
        If wn_tipoperiodo = 1 Then
            '0 emissao
            '1 inclusao
            tabelas_SELECT_inserirwhere(where, "repositorio_nfe", "datainclusao", "Date", 0, wd_inicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "repositorio_nfe", "datainclusao", "Date", 0, wd_final, "", 0, False, "<=")
            tabelas_SELECT_inserirorder(order, "repositorio_nfe", "datainclusao")
        Else
            tabelas_SELECT_inserirwhere(where, "repositorio_nfe", "emissaonf", "Date", 0, wd_inicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(where, "repositorio_nfe", "emissaonf", "Date", 0, wd_final, "", 0, False, "<=")
            tabelas_SELECT_inserirorder(order, "repositorio_nfe", "emissaonf")
        End If
        ' The old rows are cleared before the request. After a failed fetch the grid stays empty
        ' rather than showing the previous result.
        tbRepositorio.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbRepositorio = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim objwebretaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objwebretaguarda = criar_obj_web(0)
                tbRepositorio = objwebretaguarda.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            ' The waiting indicator is closed on both the success path and the catch path, so an
            ' exception cannot leave it open.
            fechar_aguardando()
            ' The binding source is rebound because the call returns a new DataTable object rather
            ' than filling the existing one.
            Me.RepositorionfeBindingSource.DataSource = tbRepositorio
            filtrar_repositorio = True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            filtrar_repositorio = False
        End Try
    End Function

    Private Sub cmdSefaz_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSefaz.ItemClick
        frmNFE_DistribuicaoAuto.ShowDialog()
    End Sub

    Private Sub cmdGravaXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdGravaXML.ItemClick
        ' Capture reads files from stDigital.xmlrecebimento. It is blocked when that path is empty
        ' or missing on disk, so the capture form never opens without a usable folder.
        verifica_nomes_pastas_digitais()
        If stDigital.xmlrecebimento = "" Then
            mensagem("Atenção!", "Não existe pasta configurada para busca dos arquivos.")
            Exit Sub
        End If
        If verificar_pasta_existe(stDigital.xmlrecebimento) = False Then
            mensagem("Atenção!", "A pasta configurada " & stDigital.xmlrecebimento & " não existe.")
            Exit Sub
        End If
        stRepositorioXML.capturaautomatica = False
        ' The default instance is disposed first, so ShowDialog works on a freshly created form
        ' and does not reuse state from a previous capture.
        frmRepositorioNFE_Capturar.Dispose()
        frmRepositorioNFE_Capturar.ShowDialog()
    End Sub

    Private Sub cmdVerXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerXML.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' wn_linhadev converts the focused grid row to its tbRepositorio index, so sorting or
        ' filtering in the grid still picks the right record. The detail form reads the key from
        ' stRepositorioXML.codigo.
        stRepositorioXML.codigo = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo")
        frmRepositorioNFE_Detalhes.ShowDialog()
    End Sub

    Private Sub cmdImprimirLista_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        botao_imprimir(GridControl1, GridView1, "Repositório NFe", True)
    End Sub

    Private Sub cmdManifestarCiencia_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdManifestarCiencia.ItemClick
        Dim wc_chave As String
        Dim wc_ini As String
        Dim wc_cnpj As String
        Dim dsretorno As DataTable
        Dim wc_tudook As Boolean
        If linha_valida(GridView1) = False Then Exit Sub
        ' Only records with status 10 and manifest type 1 may be acknowledged. Records already
        ' acknowledged carry type 3 and are refused here.
        If tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_status") <> 10 Then
            mensagem("Atenção!", "Opção disponível apenas para NF-e com Status RESUMO.")
            Exit Sub
        End If
        If tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_tipomanifesto") <> 1 Then
            mensagem("Atenção!", "Opção disponível apenas para NF-e com Manifesto PENDENTE.")
            Exit Sub
        End If
        If confirma("Ciência", "Confirma Manifesto de Ciência da Operação ?") = False Then Exit Sub
        wc_chave = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("chaveacessonfe")
        wc_cnpj = tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cnpjdestino")
        ' The event INI is built with event code 1, the destination CNPJ and the access key.
        wc_ini = criar_ini_envento_manifesto(1, wc_cnpj, wc_chave)
        dsretorno = New DataTable
        ' The ACBr configuration file is chosen from tbEmissor by the invoice's destination CNPJ,
        ' which the summary holds as digits and the store holds formatted.
        Dim wc_arquivo As String = find_dataset_string_string(tbEmissor, "cnpj", "arquivoINI", retorna_cnpj_padrao(wc_cnpj))
        ' When initialization fails, no message appears here and nothing is sent. ACBr_Finalizar
        ' runs right after the send, whatever the result.
        If ACBr_Inicializar("on", wc_arquivo, 55, True, "") Then
            dsretorno = ACBr_EnviarEvento("on", wc_ini)
            ACBr_Finalizar("on", False)
            If dsretorno.Rows(0).Item("processado") = True Then
                ' Only status codes 135 and 136 count as an accepted event. Any other code shows
                ' XMotivo and leaves the record unchanged.
                If dsretorno.Rows(0).Item("CStat") <> 135 And dsretorno.Rows(0).Item("CStat") <> 136 Then
                    erro_comum(dsretorno.Rows(0).Item("XMotivo"))
                Else
                    wc_tudook = confirmar_ciencia(tbRepositorio.Rows(wn_linhadev(GridView1)).Item("codigo"))
                    If wc_tudook = True Then
                        mensagem("Manifesto", "Manifestação de Ciência concluída.")
                        ' The local row is set to 3 only after the database write succeeds, so the
                        ' grid matches the database without a new fetch.
                        tbRepositorio.Rows(wn_linhadev(GridView1)).Item("cod_tipomanifesto") = 3
                    Else
                        erro_comum("Erro ao gravar opção de Manifesto no banco de dados.")
                    End If
                End If
            Else
                erro_comum(dsretorno.Rows(0).Item("XMotivo"))
            End If
        End If
    End Sub


    ''' <summary>
    ''' Builds an update on repositorio_nfe keyed by codigo that sets cod_tipomanifesto to 3. It
    ''' returns False when the service call throws or when the first returned row has "vf" set to
    ''' False.
    ''' </summary>
    Function confirmar_ciencia(ByVal wn_codigo As Integer) As Boolean
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim dftudook As Boolean = True
        Dim objretorno As New DataTable
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "repositorio_nfe", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(campos, "repositorio_nfe", "cod_tipomanifesto", "Int", 3, Today, "", 0, False)
        If wc_tipoacesso = "D" Then
            Try
                objretorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                dftudook = False
            Finally
            End Try
        Else
            Try
                Dim objweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objweb = criar_obj_web(0)
                objretorno = objweb.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                dftudook = False
            Finally
            End Try
        End If
        If dftudook = False Then
            confirmar_ciencia = False
            Exit Function
        End If
        If objretorno.Rows(0).Item("vf") = False Then
            confirmar_ciencia = False
            Exit Function
        End If
        confirmar_ciencia = True
    End Function

    Private Sub cmdLojasAtivas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdLojasAtivas.ItemClick
        frmRepositorioNFE_LojasDistribuicao.ShowDialog()
    End Sub

    Private Sub cmdManifestoAutomatico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdManifestoAutomatico.ItemClick
        frmRepositorioNFE_ManifestoAuto.ShowDialog()
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' The form is disposed rather than hidden, so the next open starts with empty data and
        ' must filter again.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvaL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvaL.ItemClick
        ' The grid layout is stored under the form's name, and the delete handler below removes
        ' the layout under that same key.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmExcluirL_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmExcluirL.ItemClick
        excluir_layout_grid(Me.Name, True)
    End Sub

End Class
