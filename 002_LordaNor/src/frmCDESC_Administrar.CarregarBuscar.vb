' Drives a cashback/coupon administration screen. On load it fetches lookup tables and the month's
' SMS usage, then sets the filter defaults. Results come from a filtered server query into tbCash,
' which feeds the grid. Rows are checked for SMS sending and each registered message is written
' back into its row. Each server call goes to WebServiceLocal when wc_tipoacesso is "D" and to a
' SOAP client otherwise. carregar_qtd_sms reads cb_parametros from dsTabelas, so carregar_dataset
' must run first.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports MimeTypes

Partial Public Class frmCDESC_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCDESC_Administrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The value column is shared by both coupon kinds, so its caption follows
        ' codtipocashcupom: 2 shows a discount percentage, any other value a fixed coupon value.
        carregar_layout_grid(GridView1, Me.Name)
        If stCashBack.codtipocashcupom = 2 Then
            GridView1.Columns("vlemissao").Caption = "% de Desconto"
        Else
            GridView1.Columns("vlemissao").Caption = "Valor do Cupom"
        End If
        ' If either load fails the form disposes itself and skips the rest of the setup, so the
        ' screen never opens without parameters or SMS credits. The error message has already been
        ' shown by the failing function.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        If carregar_qtd_sms() = False Then
            Me.Dispose()
            Exit Sub
        End If

        cb_mudar_status_vencido()

        'Configura Tela
        opTipoFiltro.EditValue = 1
        fraPersonalizado.Visible = True
        fraUltimaChamada.Visible = False
        fraLembrete.Visible = False
        fraCliente.Visible = False
        lblCliente.Text = ""

        'Datas Iniciais
        fraMesAnoPeriodo.Text = "Período de Emissão"
        ' Option value 1 on each radio group means "filter by this field" and enables its inputs.
        ' The defaults here leave the emission, validity and purchase ranges disabled, and leave
        ' the day count and status enabled.
        optTipoData.EditValue = 1
        optEmissao.EditValue = 2
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False
        optValidade.EditValue = 2
        dtValidade1.Enabled = False
        dtValidade2.Enabled = False
        ' The validity range starts one month after the emission start date and ends at ultimo_dia
        ' of that date.
        dtValidade1.DateTime = dtEmissao1.DateTime.AddMonths(1)
        dtValidade2.DateTime = ultimo_dia(dtValidade1.DateTime)
        optDias.EditValue = 1
        spDias.Enabled = True
        spDias.Value = 30
        optStatus.EditValue = 1
        cmbStatus.Enabled = True
        cmbStatus.EditValue = 1
        optComprasPeriodo.EditValue = 2
        dtCompras1.DateTime = primeiro_dia(Today)
        dtCompras2.DateTime = ultimo_dia(Today)
        dtCompras1.Enabled = False
        dtCompras2.Enabled = False


        spDiasLembrete.Value = 30
        spDiasUltima.Value = 10
        '-- Valor padrao de validade de pontos para as telas pois no 
        'exibir_dados anterior, esse valor não e preenchido no processo de liberacao (quando definido)
        'desviando a query de definir imediatamente o ponto como vencido
        dtValidadeUltima1.DateTime = Today.AddDays(6)
        dtValidadeUltima2.DateTime = Today.AddDays(9)




    End Sub
    ''' <summary>
    ''' Queues one select request per lookup table in tbC and loads them all in a single server call
    ''' into dsTabelas. Only cb_tipomensagem is filtered, by cod_tipo equal to the current coupon
    ''' type.
    ''' </summary>
    Public Function carregar_dataset() As Boolean
        Dim tbC As New dsApoio.TabelasSelectDataTable
        inserir_pedido_select(tbC, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "cb_status", "cb_status", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", stCashBack.codtipocashcupom, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "cb_retornosms", "cb_retornosms", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbC, "cb_cupomdesconto", "cb_cupomdesconto", "*", "", 0, "", 0, "codigo", "", "")


        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tbC)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(VariaveisPublicas.wn_wregcliente, tbC)
            End If
            fechar_aguardando()
            ' A response with no tables means the batch failed as a whole, so nothing below can
            ' read cb_parametros.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            ' Only the first cb_parametros row is read. A blank SMS user or password stops the
            ' load with a warning, because no message could be sent.
            If dsTabelas.Tables("cb_parametros").Rows(0)("usuario") = "" Or dsTabelas.Tables("cb_parametros").Rows(0)("senha") = "" Then
                mensagem("Atenção!", "Conta para envio de SMS não configurada.")
                Return False
            End If

            CbstatusBindingSource.DataSource = dsTabelas.Tables("cb_status")
            CbretornosmsBindingSource.DataSource = dsTabelas.Tables("cb_retornosms")
            CbtipomensagemBindingSource.DataSource = dsTabelas.Tables("cb_tipomensagem")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")


            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Turns the monthly SMS limits into the two credit counters shown on screen. Worked example
    ''' with limite 1000 and limitemaximo 1200: if qtde is 300, credits are 700 and extras are 200.
    ''' If qtde is 1100, credits drop to 0 and extras become 1200 − 1100 = 100.
    ''' </summary>
    Public Function carregar_qtd_sms() As Boolean
        tbQtdSMS.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbQtdSMS = WebServiceLocal.CB_QtdSMSEnviadoMesCorrente(VariaveisPublicas.wn_wregcliente)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbQtdSMS = ws.CB_QtdSMSEnviadoMesCorrente(VariaveisPublicas.wn_wregcliente)
            End If
            fechar_aguardando()
            ' An empty usage table is treated as a load failure rather than zero messages sent.
            If tb_Vazia(tbQtdSMS) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            wn_creditos = CInt(dsTabelas.Tables("cb_parametros").Rows(0)("limite") - tbQtdSMS.Rows(0)("qtde"))
            If wn_creditos < 0 Then
                wn_creditos = 0
                ' When the regular limit is used up, the overflow is charged against the extra
                ' allowance. If qtde also passes limitemaximo, this value comes out negative.
                wn_creditosextras = CInt(dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - tbQtdSMS.Rows(0)("qtde"))
            Else
                wn_creditosextras = CInt(dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - dsTabelas.Tables("cb_parametros").Rows(0)("limite"))
            End If

            ' "n0" formats the counters with group separators and no decimals.
            lblLimite.Text = Format(wn_creditos, "n0")
            lblLimiteMaximo.Text = Format(wn_creditosextras, "n0")

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The same date inputs serve either emission or effective date, so only the frame title
    ''' changes. Their enabled state still follows optEmissao.
    ''' </summary>
    Private Sub optTipoData_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optTipoData.SelectedIndexChanged
        If optTipoData.EditValue = 1 Then
            fraMesAnoPeriodo.Text = "Período de Emissão"
        Else
            fraMesAnoPeriodo.Text = "Período de Efetivação"
        End If
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub
    Private Sub optEmissao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optEmissao.SelectedIndexChanged
        dtEmissao1.Enabled = IIf(optEmissao.EditValue = 1, True, False)
        dtEmissao2.Enabled = IIf(optEmissao.EditValue = 1, True, False)
    End Sub

    Private Sub optValidade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optValidade.SelectedIndexChanged
        dtValidade1.Enabled = IIf(optValidade.EditValue = 1, True, False)
        dtValidade2.Enabled = IIf(optValidade.EditValue = 1, True, False)
    End Sub

    Private Sub optDias_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optDias.SelectedIndexChanged
        spDias.Enabled = IIf(optDias.EditValue = 1, True, False)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optStatus.SelectedIndexChanged
        cmbStatus.Enabled = IIf(optStatus.EditValue = 1, True, False)
    End Sub

    Private Sub optComprasPeriodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optComprasPeriodo.SelectedIndexChanged
        dtCompras1.Enabled = IIf(optComprasPeriodo.EditValue = 1, True, False)
        dtCompras2.Enabled = IIf(optComprasPeriodo.EditValue = 1, True, False)
    End Sub
    ''' <summary>
    ''' Runs the administration query with the screen's filters. The remaining arguments are fixed:
    ''' zeros, today's date and an empty store table with only a codigo column.
    ''' </summary>
    Public Function buscar_cashback_filtros(ByVal wn_codcliente As Integer, ByVal wn_tipodata As Integer, ByVal wn_emissao As Integer, ByVal wd_emisssao1 As Date, ByVal wd_emissao2 As Date, ByVal wn_validade As Integer, ByVal wd_validade1 As Date, ByVal wd_validade2 As Date, wn_dias As Integer, wn_status As Integer, wn_compra As Integer, wd_compra1 As Date, wd_compra2 As Date) As Boolean
        tbCash.Rows.Clear()
        Dim lojas As New DataTable("lojas")
        lojas.Columns.Add("codigo", GetType(Integer))
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbCash = WebServiceLocal.CB_SelectAdministrar(VariaveisPublicas.wn_wregcliente, wn_codcliente _
                                                          , wn_tipodata, wn_emissao, wd_emisssao1, wd_emissao2 _
                                                          , wn_validade, wd_validade1, wd_validade2, wn_dias, wn_status _
                                                          , stCashBack.codtipocashcupom, 0, 0, Date.Today, 0, 0, 0, lojas _
                                                          , wn_compra, wd_compra1, wd_compra2)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbCash = ws.CB_SelectAdministrar(VariaveisPublicas.wn_wregcliente, wn_codcliente _
                                                          , wn_tipodata, wn_emissao, wd_emisssao1, wd_emissao2 _
                                                          , wn_validade, wd_validade1, wd_validade2, wn_dias, wn_status _
                                                          , stCashBack.codtipocashcupom, 0, 0, Date.Today, 0, 0, 0, lojas _
                                                          , wn_compra, wd_compra1, wd_compra2)
            End If
            ' An empty result is reported as a query failure, so a filter that matches nothing
            ' shows an error and leaves the grid's previous data source in place.
            If tb_Vazia(tbCash) = True Then
                fechar_aguardando()
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            fechar_aguardando()
            CbadministrarBindingSource.DataSource = tbCash
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Registers a new message of type wn_codtipomsg for coupon wn_codigo on the server. On success
    ''' it updates row wn_linhagrid of tbCash, so that value must be a row index in tbCash itself.
    ''' </summary>
    Public Function registrar_mensagem_cash_back(ByVal wn_codigo As Integer, ByVal wc_celular As String, ByVal wn_codtipomsg As Integer, ByVal wn_linhagrid As Integer) As Boolean
        Dim wl_vok As Boolean = True
        Dim tbX As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbX = WebServiceLocal.CB_RegistrarNovaMensagem(VariaveisPublicas.wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)
            Catch ex As Exception
                wl_vok = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbX = ws.CB_RegistrarNovaMensagem(VariaveisPublicas.wn_wregcliente, wn_codigo, wc_celular, wn_codtipomsg)
            Catch ex As Exception
                wl_vok = False
            Finally
                fechar_aguardando()
            End Try

        End If

        ' A connection failure shows a warning. A server refusal (vf False) below returns False
        ' silently, leaving the row unchanged.
        If wl_vok = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tbX.Rows(0)("vf") = False Then
            Return False
        End If

        ' The last message type and today's date are written into the local row, so the grid
        ' reflects the send without another query.
        Dim row As DataRow = tbCash.Rows(wn_linhagrid)
        row("cod_tipomsg") = wn_codtipomsg
        row("ultimoenvio") = Date.Today
        row = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Checks or unchecks rows for sending. A row can only be checked when its retorno is empty and
    ''' bloqueiosms is False. Unchecking applies to any row. wn_qtd of 0 means every row; the return
    ''' value is always True.
    ''' </summary>
    Public Function marcar_desmarcar(ByVal wl_status As Boolean, ByVal wn_qtd As Integer) As Boolean
        Dim j As Integer, wn_cqtd As Integer = 0
        exibir_aguardando()
        For j = 0 To tbCash.Rows.Count - 1
            Dim row As DataRow = tbCash.Rows(j)
            If wn_qtd = 0 Then ' Todos
                If wl_status = True Then
                    If row("retorno") = "" And row("bloqueiosms") = False Then
                        row("ok") = wl_status
                    End If
                Else
                    row("ok") = wl_status
                End If
            Else
                ' With a quantity, only rows not yet in the target state are considered, and only
                ' actual changes count toward wn_qtd. Example: checking 5 walks from the top,
                ' skipping rows already checked or ineligible, and stops after the fifth row it
                ' checks.
                If row("ok") <> wl_status Then
                    If wl_status = True Then
                        If row("retorno") = "" And row("bloqueiosms") = False Then
                            row("ok") = wl_status
                            wn_cqtd += 1
                        End If
                    Else
                        row("ok") = wl_status
                        wn_cqtd += 1
                    End If
                    If wn_cqtd >= wn_qtd Then
                        Exit For
                    End If
                End If
            End If
            row = Nothing
        Next
        fechar_aguardando()
        Return True
    End Function
    ''' <summary>
    ''' Counts checked rows, but first unchecks any checked row with a retorno or an SMS block. As a
    ''' result, calling it also repairs the check marks that marcar_desmarcar would not have
    ''' allowed.
    ''' </summary>
    Public Function qtd_marcados() As Integer
        Dim j As Integer, wn_cqtd As Integer = 0
        For j = 0 To tbCash.Rows.Count - 1
            Dim row As DataRow = tbCash.Rows(j)
            'Cliente Zerado
            If row("ok") = True And (row("retorno") <> "" Or row("bloqueiosms") = True) Then
                row("ok") = False
            End If
            'Fim
            If row("ok") = True Then
                wn_cqtd += 1
            End If
            row = Nothing
        Next
        Return wn_cqtd
    End Function
End Class
