Partial Public Class frmNotas

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Each filter that is off is sent as the widest range.
        Dim wn_codfor1 As Integer = 0
        Dim wn_codfor2 As Integer = 999999999
        Dim wn_codgrupo1 As Integer = 0
        Dim wn_codgrupo2 As Integer = 999999999
        Dim wd_inicio As Date = "01/01/1980"
        Dim wd_final As Date = "31/12/2075"

        If radioFornecedor.EditValue = 1 Then
            If lblFornecedor.Text = "" Or stFornecedor.codigo = 0 Then
                mensagem("Atenção!", "Selecione o fornecedor.")
                Exit Sub
            End If
            wn_codfor1 = stFornecedor.codigo
            wn_codfor2 = stFornecedor.codigo
        End If
        If radioGrupo.EditValue = 1 Then
            wn_codgrupo1 = lookGrupo.EditValue
            wn_codgrupo2 = lookGrupo.EditValue
        End If
        If radioEmissao.EditValue = 1 Then
            wd_inicio = data_sem_hora(dtEmissao1.DateTime)
            wd_final = data_sem_hora(dtEmissao2.DateTime)
        End If

        tbCPNota.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCPNota = WebServiceLocal.dsPagar_consulta_cnota_filtros(wn_wregcliente, Trim(txtNota.Text), wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_inicio, wd_final)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbCPNota = svc.dsPagar_consulta_cnota_filtros(wn_wregcliente, Trim(txtNota.Text), wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_inicio, wd_final)
            End If
            fechar_aguardando()
            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry screen for a new entry (codigo 0) or for the focused one.
    ''' </summary>
    Sub abrir_lancamento(wn_codnota As Integer, wn_opcao As Integer)
        stPagarNota.codnota = wn_codnota
        stPagarNota.opcao_lancamento = wn_opcao
        stPagarNota.leituraXML = False
        stPagarNota.exibirsalvar = True
        stPagarNota.nomeform = Me.Name
        stPagarNota.confirma = False
        frmNotasLancar.Dispose()
        frmNotasLancar.ShowDialog()
        If stPagarNota.confirma And stPagarNota.codnota <> "0" Then carrega_lancamento(stPagarNota.codnota)
    End Sub

    Private Sub cmdNovo1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo1.ItemClick
        abrir_lancamento(0, 1)
    End Sub

    Private Sub cmdNovo2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo2.ItemClick
        abrir_lancamento(0, 2)
    End Sub

    Private Sub cmdNovo3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo3.ItemClick
        ' A single paid instalment: the supplier is chosen first, then the paid entry is typed.
        stFornecedor.confirma = False
        stFornecedor.somenteselecionar = True
        stFornecedor.nomeform = Me.Name
        frmFornecedor.ShowDialog()
        If Not stFornecedor.confirma Then Exit Sub
        stPagarNota.confirma = False
        frmNotasLancarPaga.Dispose()
        frmNotasLancarPaga.ShowDialog()
    End Sub

    Private Sub cmdNovo5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovo5.ItemClick
        frmCP_InformarChaveRepositorio.Dispose()
        frmCP_InformarChaveRepositorio.ShowDialog()
    End Sub

    Private Sub cmdEditarLancamento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEditarLancamento.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        stPagarNota.codigofornecedor = tbCPNota.Rows(wn_linhadev(GridView1))("cod_fornecedor")
        abrir_lancamento(tbCPNota.Rows(wn_linhadev(GridView1))("codigo"), 0)
    End Sub

    Private Sub cmdClonar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdClonar.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        stPagarNota.codnota = tbCPNota.Rows(wn_linhadev(GridView1))("codigo")
        frmNotasClonar.Dispose()
        frmNotasClonar.ShowDialog()
    End Sub

    Private Sub cmdVerPedidos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerPedidos.ItemClick
        If Not linha_valida(GridView1) Then Exit Sub
        frmNotasVerPedido.Dispose()
        frmNotasVerPedido.ShowDialog()
    End Sub

    Private Sub cmdArquivoDigital_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdArquivoDigital.ItemClick
        If Not verifica_nomes_pastas_digitais() Then
            erro_comum("Não foi possível verificar a configuração da Pasta Digital")
            Exit Sub
        End If
        If stDigital.pasta_fotos = "" Then
            mensagem("Atenção!", "Para utilizar o arquivo digital de Contas à Pagar, faça a configuração da PASTA DIGITAL no grupo MANUTENÇÃO.")
            Exit Sub
        End If
        If Not linha_valida(GridView1) Then Exit Sub
        With tbCPNota.Rows(wn_linhadev(GridView1))
            stPagarNota.codnota = .Item("codigo")
            stPagarNota.dtemissao = .Item("dtemissao")
            stPagarNota.fornecedor = .Item("fornecedor_descricao") & ""
            stPagarNota.grupo = .Item("grupo_descricao") & ""
            stPagarNota.subgrupo = .Item("subgrupo_descricao") & ""
            stPagarNota.valor = .Item("vlliquido")
        End With
        stDigital.so_exibir = False
        stDigital.pagar_ou_funcionario = "P"
        frmDigitalPagar.Dispose()
        frmDigitalPagar.ShowDialog()
    End Sub

    Private Sub cmdImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimir.ItemClick
        If tbCPNota.Rows.Count = 0 Then Exit Sub
        botao_imprimir(GridControl1, GridView1, "Lançamentos de Contas a Pagar", True)
    End Sub

    Private Sub cmdPedidoCompra_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdPedidoCompra.ItemClick
        ' Lists the entries linked to the purchase order typed in the dialog.
        wl_confirma = False
        frmNotasBuscarPedido.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCPNota = WebServiceLocal.dsPagar_consulta_cnota_pedcompra(wn_wregcliente, stPedido.codigopedido)
            Else
                Dim svc As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = criar_obj_web(0)
                tbCPNota = svc.dsPagar_consulta_cnota_pedcompra(wn_wregcliente, stPedido.codigopedido)
            End If
            fechar_aguardando()
            ConsultacnotaBindingSource.DataSource = tbCPNota
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try
    End Sub

End Class
