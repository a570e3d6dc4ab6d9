' Prepares the form when it opens. It restores the grid layout, then loads lookup tables and the
' current month's SMS count, either from WebServiceLocal or from a SOAP client depending on
' wc_tipoacesso. It disposes the form if either load fails. carregar_dataset must run before
' carregar_qtd_sms, because the credit calculation reads cb_parametros from the dsTabelas it
' fills. Load then sets the default filters, and the option handlers below enable each range
' editor only when its option group value is 1.
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Drive.v3.Data
Imports System.Net.Mail
Imports DevExpress.Pdf

Partial Public Class frmCB_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCB_Administrar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)

        ' If either load fails, the form is disposed and Load exits before any default is set, so
        ' the window never shows half configured.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If carregar_qtd_sms() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Filter type 3 is the default, and it goes with only the last-call frame being visible;
        ' the custom, reminder and client frames start hidden.
        opTipoFiltro.EditValue = 3
        fraPersonalizado.Visible = False
        fraUltimaChamada.Visible = True
        fraLembrete.Visible = False
        fraCliente.Visible = False
        lblCliente.Text = ""

        ' Called on every form open, after both server loads have succeeded.
        RotinasWeb.cb_mudar_status_vencido()

        fraMesAnoPeriodo.Text = "Período de Emissão"
        optTipoData.EditValue = 1
        optEmissao.EditValue = 2 'emissao entre
        ' The emission range defaults to the current month, but its editors stay disabled because
        ' optEmissao starts at 2 and only value 1 enables them.
        dtEmissao1.DateTime = primeiro_dia(Today)
        dtEmissao2.DateTime = ultimo_dia(Today)
        dtEmissao1.Enabled = False
        dtEmissao2.Enabled = False

        optValidade.EditValue = 2 'validade entre
        dtValidade1.Enabled = False
        dtValidade2.Enabled = False
        ' The validity range is the emission range moved one month ahead. AddMonths clamps to the
        ' end of a shorter month, so a 31 January end date becomes 28 or 29 February.
        dtValidade1.DateTime = dtEmissao1.DateTime.AddMonths(1)
        dtValidade2.DateTime = dtEmissao2.DateTime.AddMonths(1)

        optDias.EditValue = 1
        spDias.Enabled = True
        spDias.Value = 30

        optStatus.EditValue = 1
        cmbStatus.Enabled = True
        cmbStatus.EditValue = 1

        optNaoCompra.EditValue = 2
        ' Six months before today, kept disabled until optNaoCompra is switched to 1.
        dtNaoCompra.DateTime = Today.AddMonths(-6)
        dtNaoCompra.Enabled = False

        optValorCash.EditValue = 2 'cash entre
        calValor1.Value = 0
        calValor2.Value = 0
        calValor1.Enabled = False
        calValor2.Enabled = False

        spDiasLembrete.Value = 30
        spDiasUltima.Value = 10

        ' The last-call window covers the days from 6 to 9 days after today.
        dtValidadeUltima1.DateTime = Today.AddDays(+6)
        dtValidadeUltima2.DateTime = Today.AddDays(+9)

        optComprasPeriodo.EditValue = 2 'compras entre
        dtCompras1.DateTime = primeiro_dia(Today)
        dtCompras2.DateTime = ultimo_dia(Today)
        dtCompras1.Enabled = False
        dtCompras2.Enabled = False

    End Sub

    ''' <summary>
    ''' Queues seven table requests and fetches them in one call. Returns False if nothing comes
    ''' back, if the SMS user or password is empty, or if the WhatsApp channel has no phone row. On
    ''' success it filters the message types to the current channel and binds the lookups.
    ''' </summary>
    Function carregar_dataset() As Boolean

        Dim tbPedido As dsApoio.TabelasSelectDataTable = New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(tbPedido, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido, "cb_status", "cb_status", "*", "", 0, "", 0, "codigo", "", "")
        ' Only the message-type request passes a filter field and value; the others pass empty
        ' filter arguments.
        inserir_pedido_select(tbPedido, "cb_tipomensagem", "cb_tipomensagem", "*", "cod_tipo", 1, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido, "cb_retornosms", "cb_retornosms", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido, "loja", "loja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(tbPedido, "cb_wa", "cb_wa", "*", "", 0, "", 0, "codigo", "", "")

        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly; any other value uses the SOAP client
            ' returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, tbPedido)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, tbPedido)
            End If
            ' The wait indicator is closed here on success and again in Catch, so it never stays
            ' open after an error.
            fechar_aguardando()

            ' Aqui verifica se o DsTabelas está vazio, se estiver nao será mais possível continuar, por isso ele é finalizado na tela principal
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The SMS credentials are checked before the channel, so even a WhatsApp setup needs
            ' them. An empty cb_parametros table makes Rows(0) throw, and the Catch turns that
            ' into an error message and a False result.
            If dsTabelas.Tables("cb_parametros").Rows(0)("usuario") = "" Or dsTabelas.Tables("cb_parametros").Rows(0)("senha") = "" Then
                mensagem("Atenção!", "Conta para envio de SMS não configurada.")
                Return False
            End If

            ' canalpadrao 1 means SMS; every other value is treated as WhatsApp and needs at least
            ' one row in cb_wa.
            If dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao") = 1 Then
                'SMS
                If dsTabelas.Tables("cb_parametros").Rows(0)("usuario") = "" Or dsTabelas.Tables("cb_parametros").Rows(0)("senha") = "" Then
                    mensagem("Atenção!", "Conta para envio de SMS não configurada.")
                    Return False
                End If
                cmdEnviarSMS.Caption = "Enviar SMS"
            Else
                'Whatspp
                cmdEnviarSMS.Caption = "Enviar Whatsapp"

                If dsTabelas.Tables("cb_wa").Rows.Count = 0 Then
                    mensagem("Atenção!", "Não existe telefone configurado para envio de Whatsapp.")
                    Return False
                End If

            End If

            'aqui, apaga todas as mensagens de canais diferente.
            'ex: atualmente o cadastrado é SMS, entao os tipos com whatspp seram apagados
            apagar_mensagem_canaldiferente()

            ' Binding happens after the channel filter, so the message-type lists show only types
            ' for the current channel.
            CbstatusBindingSource.DataSource = dsTabelas.Tables("cb_status")
            CbretornosmsBindingSource.DataSource = dsTabelas.Tables("cb_retornosms")
            CbtipomensagemBindingSource.DataSource = dsTabelas.Tables("cb_tipomensagem")
            LojaBindingSource.DataSource = dsTabelas.Tables("loja")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")

            ' The store filter starts at option 2, with its combo disabled.
            optLoja.EditValue = 2
            cmbLoja.Enabled = False

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Removes every message type whose canalenvio differs from cb_parametros.canalpadrao. The loop
    ''' runs backwards so that rows which Delete removes at once do not shift the indexes still to
    ''' be visited. It always returns True.
    ''' </summary>
    Function apagar_mensagem_canaldiferente() As Boolean

        Dim i As Integer
        Dim wncanal As Integer = dsTabelas.Tables("cb_parametros").Rows(0)("canalpadrao")
        'TAGMANAGER sms
        'TAGMANAGERWA whatsapp
        'DOTZ sms
        'DOTZWA whatsapp

        For i = dsTabelas.Tables("cb_tipomensagem").Rows.Count - 1 To 0 Step -1
            With dsTabelas.Tables("cb_tipomensagem").Rows(i)
                If .Item("canalenvio") <> wncanal Then
                    .Delete()
                End If
            End With
        Next
        ' AcceptChanges drops the rows marked Deleted, so the bound controls never see them, and
        ' it marks the rows that remain as unchanged.
        dsTabelas.Tables("cb_tipomensagem").AcceptChanges()

        Return True

    End Function

    ''' <summary>
    ''' Splits the credits into normal and extra. With limite 1000, limitemaximo 1500 and qtde 300,
    ''' wn_creditos is 700 and wn_creditosextras is 500. With qtde 1200, wn_creditos is clamped from
    ''' -200 to 0 and the extras become 1500-1200=300.
    ''' </summary>
    Function carregar_qtd_sms() As Boolean
        tbQtdSMS.Rows.Clear()
        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbQtdSMS = WebServiceLocal.CB_QtdSMSEnviadoMesCorrente(wn_wregcliente)
            Else
                Dim ws As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbQtdSMS = ws.CB_QtdSMSEnviadoMesCorrente(wn_wregcliente)
            End If
            fechar_aguardando()

            ' An empty result from the server counts as a load failure and gives the same message
            ' as the table load.
            If tb_Vazia(tbQtdSMS) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            wn_creditos = dsTabelas.Tables("cb_parametros").Rows(0)("limite") - tbQtdSMS.Rows(0)("qtde")
            If wn_creditos < 0 Then
                wn_creditos = 0
                wn_creditosextras = dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - tbQtdSMS.Rows(0)("qtde")
            Else
                wn_creditosextras = dsTabelas.Tables("cb_parametros").Rows(0)("limitemaximo") - dsTabelas.Tables("cb_parametros").Rows(0)("limite")
            End If

            lblLimite.Text = Format(wn_creditos, "n0")
            lblLimiteMaximo.Text = Format(wn_creditosextras, "n0") 'qtde total de sms -qtd enviado

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Switches the period frame caption between emission and effectiveness, and reapplies the
    ''' emission editors' enabled state.
    ''' </summary>
    Private Sub optTipoData_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTipoData.SelectedIndexChanged
        If optTipoData.EditValue = 1 Then
            fraMesAnoPeriodo.Text = "Período de Emissão"
        Else
            fraMesAnoPeriodo.Text = "Período de Efetivação"
        End If

        Me.dtEmissao1.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
        Me.dtEmissao2.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' Option 1 enables both emission date editors; any other value disables them.
    ''' </summary>
    Private Sub optEmissao_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEmissao.SelectedIndexChanged
        Me.dtEmissao1.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
        Me.dtEmissao2.Enabled = IIf(Me.optEmissao.EditValue = 1, True, False)
    End Sub

    Private Sub optValidade_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optValidade.SelectedIndexChanged
        Me.dtValidade1.Enabled = IIf(Me.optValidade.EditValue = 1, True, False)
        Me.dtValidade2.Enabled = IIf(Me.optValidade.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' The days spinner can be edited only when optDias is 1.
    ''' </summary>
    Private Sub optDias_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDias.SelectedIndexChanged
        Me.spDias.Enabled = IIf(Me.optDias.EditValue = 1, True, False)
    End Sub

    Private Sub optStatus_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStatus.SelectedIndexChanged
        Me.cmbStatus.Enabled = IIf(Me.optStatus.EditValue = 1, True, False)
    End Sub

    Private Sub optNaoCompra_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNaoCompra.SelectedIndexChanged
        Me.dtNaoCompra.Enabled = IIf(Me.optNaoCompra.EditValue = 1, True, False)
    End Sub

    ''' <summary>
    ''' Both cash value editors follow optValorCash: enabled at 1, disabled otherwise.
    ''' </summary>
    Private Sub optValorCash_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optValorCash.SelectedIndexChanged
        Me.calValor1.Enabled = IIf(Me.optValorCash.EditValue = 1, True, False)
        Me.calValor2.Enabled = IIf(Me.optValorCash.EditValue = 1, True, False)
    End Sub


End Class
