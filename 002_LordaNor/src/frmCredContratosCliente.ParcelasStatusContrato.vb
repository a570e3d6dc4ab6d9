Partial Public Class frmCredContratosCliente

    ''' <summary>
    ''' Days late and the corrected value (the program's interest routine, or the negotiated value of
    ''' a protest released for the store) of the open instalments, and the summary panel.
    ''' </summary>
    Function calcular_parcelas_abertas() As Boolean
        ' The time is dropped so DateDiff counts whole calendar days against each due date.
        Dim wd_base As Date = data_sem_hora(dtBaseCalculo.DateTime)
        ' The first row of cred_parametros supplies the fine and day-count parameters used for
        ' every open instalment.
        Dim rwPar As DataRow = dsTabelas.Tables("cred_parametros").Rows(0)
        Dim wn_vlaberto As Single = 0
        Dim wn_vlatraso As Single = 0
        ' wn_valoratrasadocorrigido is a form-level field. It is reset here so each call rebuilds
        ' the total from zero, like the two local totals.
        wn_valoratrasadocorrigido = 0
        For Each rw As DataRow In dsTabelas.Tables("cred_parcelaaberto").Rows
            ' Only instalments with status 1 are recalculated and counted. Other rows keep their
            ' stored values and stay out of the totals.
            If rw("codstatus") = 1 Then
                ' Example: due on the 10th with base date the 25th gives 15 days late. A due date
                ' after the base date gives a negative count, which is stored as 0.
                Dim wn_dias As Integer = DateDiff(DateInterval.Day, CDate(rw("dtvencimento")).Date, wd_base)
                rw("diasatraso") = IIf(wn_dias > 0, wn_dias, 0)
                ' calcula_juros_parcela gets the days late, the original value, the parameters,
                ' the release flags (DBNull taken as 0) and the cred_faixajuros table. Its result
                ' becomes the corrected value.
                rw("valorcorrigido") = calcula_juros_parcela(1, rw("diasatraso"), rw("valor"), rwPar("vlmulta"), rwPar("vldiasmulta"), rwPar("vliniciocontagem"),
                                                             IIf(IsDBNull(rw("liberamulta")), 0, rw("liberamulta")), IIf(IsDBNull(rw("liberajuros")), 0, rw("liberajuros")), dsTabelas.Tables("cred_faixajuros"))
                ' Val on the text form turns DBNull into 0. Example: value 100 corrected to
                ' 112.50, with protesto 3 and valorprotesto 90, shows 90. With protesto 3 but
                ' valorprotesto 0, 112.50 stays.
                If Val(rw("protesto") & "") = 3 AndAlso Val(rw("valorprotesto") & "") <> 0 Then rw("valorcorrigido") = rw("valorprotesto")
                ' The open total adds original values. The late totals add only instalments with
                ' days late above 0: the original value to one, the corrected (or protest) value
                ' to the other.
                wn_vlaberto += rw("valor")
                If rw("diasatraso") > 0 Then
                    wn_vlatraso += rw("valor")
                    wn_valoratrasadocorrigido += rw("valorcorrigido")
                End If
            End If
        Next
        ' AcceptChanges marks the computed columns as unchanged, so these local calculations do
        ' not leave rows flagged as modified.
        dsTabelas.Tables("cred_parcelaaberto").AcceptChanges()

        ' wn_qtdliquidados is a form-level field holding the count of contracts with status 4.
        wn_qtdliquidados = dsTabelas.Tables("cred_contrato").Select("codstatus=4").Length
        ' The summary table is emptied first, so the five rows below get ids 1 to 5 on every call.
        DsCrediario.analise_campos.Rows.Clear()
        ' Status 2 or lower counts as open, which covers pending (1) and open (2) contracts.
        inserir_resumo("CONTRATOS EM ABERTO", dsTabelas.Tables("cred_contrato").Select("codstatus<=2").Length, True)
        inserir_resumo("CONTRATOS LIQUIDADOS", wn_qtdliquidados, True)
        inserir_resumo("VALOR EM ABERTO", "R$ " & Format(wn_vlaberto, "n2"), True)
        ' The aprovado flag is True only when nothing is late, for both late-value rows.
        inserir_resumo("VALOR EM ATRASO", "R$ " & Format(wn_vlatraso, "n2"), wn_vlatraso = 0)
        inserir_resumo("VALOR ATRASADO CORRIGIDO", "R$ " & Format(wn_valoratrasadocorrigido, "n2"), wn_vlatraso = 0)
        Return True
    End Function

    Private Sub inserir_resumo(wc_descricao As String, wc_conteudo As String, wl_aprovado As Boolean)
        Dim rw As DataRow = DsCrediario.analise_campos.NewRow
        ' The id follows the current row count, giving consecutive ids after the Clear in
        ' calcular_parcelas_abertas.
        rw("id") = DsCrediario.analise_campos.Rows.Count + 1
        rw("descricao") = wc_descricao
        rw("conteudo") = wc_conteudo
        rw("aprovado") = wl_aprovado
        DsCrediario.analise_campos.Rows.Add(rw)
    End Sub

    ''' <summary>
    ''' Runs a credit service call that answers vf/mensagem; True when the server accepts it.
    ''' </summary>
    Function executar_servico(wp_local As Func(Of DataTable), wp_web As Func(Of webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient, DataTable)) As Boolean
        ' Only one of the two delegates runs, chosen by wc_tipoacesso. The web one receives a new
        ' client from criar_obj_web(0). The answer is read as in gravar_alteracao: vf in the first
        ' row, with mensagem shown on refusal.
        Dim tb As DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = wp_local()
            Else
                tb = wp_web(criar_obj_web(0))
            End If
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End Try
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If
        Return True
    End Function

    Private Function contrato_da_parcela(rw As DataRow) As DataRow
        ' Returns the first contract whose codigo equals the instalment's codcontrato. With no
        ' match, indexing the empty array throws.
        Return dsTabelas.Tables("cred_contrato").Select("codigo=" & rw("codcontrato"))(0)
    End Function

    Private Sub cmdBaixarParcela_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBaixarParcela.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rw As DataRow = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))
        ' Only status 1 instalments can be paid.
        If rw("codstatus") <> 1 Then
            mensagem("Atenção!", "Parcela não está em aberto.")
            Exit Sub
        End If
        ' The dialog starts from the corrected value. It returns the amount paid, the payment date
        ' and the store option through stCrediarioBaixa.
        stCrediarioBaixa.vlpago = rw("valorcorrigido")
        stCrediarioBaixa.confirma = False
        frmCredBaixarParcela.ShowDialog()
        If Not stCrediarioBaixa.confirma Then Exit Sub

        ' Option 1 is the contract's store; option 2 the head office, the deposit store.
        Dim wn_loja As Integer = contrato_da_parcela(rw)("codloja")
        Dim rwDeposito() As DataRow = dsTabelas.Tables("loja").Select("deposito=true")
        ' Option 2 uses the first store flagged as deposit. If none exists, the contract's store
        ' stays.
        If stCrediarioBaixa.lojapagamento = 2 AndAlso rwDeposito.Length > 0 Then wn_loja = rwDeposito(0)("codigo")
        ' The interest sent is the amount paid above the original value, never below 0. Example:
        ' value 100 paid as 112.50 gives 12.50; paid as 95 gives 0.
        Dim wn_juros As Single = Math.Max(stCrediarioBaixa.vlpago - rw("valor"), 0)
        ' These locals are captured by both lambdas passed to executar_servico.
        Dim wn_contrato As Integer = rw("codcontrato")
        Dim wn_parcela As Integer = rw("codigo")
        If Not executar_servico(Function() WebServiceLocal.frmCredBaixarParcelaCrediario(wn_wregcliente, wn_contrato, wn_parcela, stCrediarioBaixa.datapagto, wn_juros, stCrediarioBaixa.vlpago, wn_loja),
                                Function(ws) ws.frmCredBaixarParcelaCrediario(wn_wregcliente, wn_contrato, wn_parcela, stCrediarioBaixa.datapagto, wn_juros, stCrediarioBaixa.vlpago, wn_loja)) Then Exit Sub
        carregar_contratos()
    End Sub

    Private Sub cmdAbrirParcela_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAbrirParcela.ItemClick
        ' The instalment focused on the tab shown: open contracts or settled ones.
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = IIf(tabContratos.SelectedTabPage Is XtraTabPage2, GridView3, GridView2)
        If Not linha_valida(gv) Then Exit Sub
        Dim rw As DataRow = dsTabelas.Tables(IIf(gv Is GridView3, "cred_parcelaliquidado", "cred_parcelaaberto")).Rows(wn_linhadev(gv))
        ' An instalment with status 1 is already open, so there is nothing to reopen.
        If rw("codstatus") = 1 Then
            mensagem("Atenção!", "Parcela já está em aberto.")
            Exit Sub
        End If
        If Not confirma("Abrir Parcela", "Pode abrir a parcela " & rw("descrparcela") & " do contrato " & rw("ncontrato") & " ?") Then Exit Sub
        Dim wn_contrato As Integer = rw("codcontrato")
        Dim wn_parcela As Integer = rw("codigo")
        ' This service takes the instalment code before the contract code, unlike the payment call
        ' above.
        If Not executar_servico(Function() WebServiceLocal.frmCredAbrirParcela(wn_wregcliente, wn_parcela, wn_contrato),
                                Function(ws) ws.frmCredAbrirParcela(wn_wregcliente, wn_parcela, wn_contrato)) Then Exit Sub
        carregar_contratos()
    End Sub

    Private Sub cmdBarItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdBarItem6.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rwContrato As DataRow = contrato_da_parcela(dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2)))
        If Not confirma("Excluir", "Pode excluir o contrato " & rwContrato("ncontrato") & " ?") Then Exit Sub
        ' The contract code comes from the contract row found for the focused instalment.
        Dim wn_contrato As Integer = rwContrato("codigo")
        If Not executar_servico(Function() WebServiceLocal.frmCredExcluirContrato(wn_wregcliente, wn_contrato),
                                Function(ws) ws.frmCredExcluirContrato(wn_wregcliente, wn_contrato)) Then Exit Sub
        carregar_contratos()
    End Sub

    ' Efetivar makes a pending contract (status 1) open (2); Voltar para Pendente the reverse.
    Private Sub cmdEfetivar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdEfetivar.ItemClick
        ' Passes the required current status, the new status and the confirmation texts to
        ' mudar_status_contrato.
        mudar_status_contrato(1, 2, "Efetivar", "Pode efetivar o contrato ")
    End Sub

    Private Sub cmdVoltarPendente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVoltarPendente.ItemClick
        mudar_status_contrato(2, 1, "Pendente", "Pode voltar para pendente o contrato ")
    End Sub

    Private Sub mudar_status_contrato(wn_de As Integer, wn_para As Integer, wc_titulo As String, wc_pergunta As String)
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rwContrato As DataRow = contrato_da_parcela(dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2)))
        ' If the contract is not in the expected status, the message names its current status,
        ' using the description from cred_status.
        If rwContrato("codstatus") <> wn_de Then
            mensagem("Atenção!", "Contrato " & find_dataset(dsTabelas.Tables("cred_status"), "codigo", "descricao", rwContrato("codstatus")) & ".")
            Exit Sub
        End If
        If Not confirma(wc_titulo, wc_pergunta & rwContrato("ncontrato") & " ?") Then Exit Sub
        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        ' The update targets cred_contrato keyed by codigo and writes only codstatus.
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "cred_contrato", "codigo", rwContrato("codigo"))
        tabelas_IUD_inserircampo(tbCampo, "cred_contrato", "codstatus", "Int", wn_para, Today, "", 0, False)
        If Not gravar_alteracao(tbPrincipal, tbCampo) Then Exit Sub
        carregar_contratos()
    End Sub

    Private Sub cmdProtesto_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdProtesto.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rw As DataRow = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))
        stCrediario.ncontrato = rw("ncontrato") & ""
        stCrediario.descrparcela = rw("descrparcela") & ""
        ' A missing protest state defaults to 1 and a missing value to 0.
        stCrediario.protesto = IIf(IsDBNull(rw("protesto")), 1, rw("protesto"))
        stCrediario.valorprotesto = IIf(IsDBNull(rw("valorprotesto")), 0, rw("valorprotesto"))
        stCrediario.valorparcela = rw("valor")
        stCrediario.valorparcelacorrigido = rw("valorcorrigido")
        stCrediario.confirma = False
        frmCrediarioProtesto.ShowDialog()
        If Not stCrediario.confirma Then Exit Sub

        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "cred_parcela", "codigo", rw("codigo"))
        tabelas_IUD_inserircampo(tbCampo, "cred_parcela", "protesto", "Int", stCrediario.protesto, Today, "", 0, False)
        ' Int fields carry their value in the fifth argument, Date fields in the sixth (see
        ' dtvencimento below) and Decimal fields in the eighth, so the protest value goes there
        ' with 0 in the Int slot.
        tabelas_IUD_inserircampo(tbCampo, "cred_parcela", "valorprotesto", "Decimal", 0, Today, "", stCrediario.valorprotesto, False)
        If Not gravar_alteracao(tbPrincipal, tbCampo) Then Exit Sub
        ' The reload reapplies the protest value override in calcular_parcelas_abertas.
        carregar_contratos()
    End Sub

    Private Sub cmdAlteraVencimento_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlteraVencimento.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        Dim rw As DataRow = dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhadev(GridView2))
        If rw("codstatus") <> 1 Then
            mensagem("Atenção!", "Parcela não está em aberto.")
            Exit Sub
        End If
        stPegaData.confirma = False
        stPegaData.titulo = "Novo Vencimento"
        ' The date dialog opens on the current due date and returns the chosen one in
        ' stPegaData.inicio.
        stPegaData.inicio = rw("dtvencimento")
        frmPegaDataUnica.ShowDialog()
        If Not stPegaData.confirma Then Exit Sub

        Dim tbPrincipal As New DataTable("tabelas")
        Dim tbCampo As New DataTable("campos")
        tabelas_IUD_criar(tbPrincipal, tbCampo)
        tabelas_IUD_inserirtabela(tbPrincipal, "update", "cred_parcela", "codigo", rw("codigo"))
        ' The new due date goes in the Date slot with its time dropped.
        tabelas_IUD_inserircampo(tbCampo, "cred_parcela", "dtvencimento", "Date", 0, stPegaData.inicio.Date, "", 0, False)
        If Not gravar_alteracao(tbPrincipal, tbCampo) Then Exit Sub
        carregar_contratos()
    End Sub

    Private Sub cmdAlterarCheque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdAlterarCheque.ItemClick
        If Not linha_valida(GridView2) Then Exit Sub
        stCrediario.confirma = False
        frmCredAlteraCheque.ShowDialog()
        ' A confirmed cheque change only recomputes the local values. There is no reload from the
        ' server.
        If stCrediario.confirma Then calcular_parcelas_abertas()
    End Sub

End Class
