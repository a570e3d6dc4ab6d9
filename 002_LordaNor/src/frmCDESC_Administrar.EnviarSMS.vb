' Searches cashback and coupon records by one of four modes and sends SMS messages to the grid
' rows the user has checked. The filter button turns the chosen mode into a fixed argument set for
' buscar_cashback_filtros, which fills tbCash behind GridView1. The send button counts checked
' rows and compares them with wn_creditos and wn_creditosextras, then opens the extra-credit,
' text-selection and confirmation dialogs in that order before sending row by row. Dialogs return
' their results through the shared structures stCliente, stSMS and stCashBack, whose confirm flags
' are reset before each dialog opens and read after it closes. The other toolbar handlers work on
' the focused row once linha_valida accepts it.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System
Imports System.Data

Partial Public Class frmCDESC_Administrar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Argument order for buscar_cashback_filtros is client, date type, then emission option and
    ''' range, validity option and range, day interval, status, purchases option and range; modes 2
    ''' to 4 hard-code most of these and pass Today for date ranges they switch off.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Select Case opTipoFiltro.EditValue
            Case 1
                ' A value of 2 in an option group means that filter is off, so five 2s mean no
                ' criterion was chosen and the search does not run.
                If optEmissao.EditValue = 2 And optValidade.EditValue = 2 And optDias.EditValue = 2 And optStatus.EditValue = 2 And optComprasPeriodo.EditValue = 2 Then
                    Rotinas.mensagem("Atenção!", "Selcione pelo menos um filtro.")
                    Exit Sub
                End If
                ' These defaults are what the search receives when the days or status filters are
                ' off.
                Dim winterval As Integer = -1
                Dim wstatus As Integer = 0
                If optDias.EditValue = 1 Then winterval = spDias.Value
                If optStatus.EditValue = 1 Then wstatus = cmbStatus.EditValue
                buscar_cashback_filtros(0, optTipoData.EditValue, optEmissao.EditValue, dtEmissao1.DateTime, dtEmissao2.DateTime, optValidade.EditValue, dtValidade1.DateTime, dtValidade2.DateTime, winterval, wstatus, optComprasPeriodo.EditValue, dtCompras1.DateTime, dtCompras2.DateTime)
            Case 2
                buscar_cashback_filtros(0, 1, 2, Today, Today, 1, dtValidadeUltima1.DateTime, dtValidadeUltima2.DateTime, spDiasUltima.Value, 1, 2, Today, Today)
            Case 3
                buscar_cashback_filtros(0, 1, 2, Today, Today, 2, Today, Today, spDiasLembrete.Value, 1, 2, Today, Today)
            Case 4
                ' An empty label means no client has been picked, because changing the mode clears
                ' it.
                If lblCliente.Text = "" Then
                    Rotinas.mensagem("Atenção!", "Informe o cliente para busca.")
                    Exit Sub
                End If
                buscar_cashback_filtros(stCliente.codigo, 1, 2, Today, Today, 2, Today, Today, 1, 1, 2, Today, Today)
        End Select
    End Sub

    ''' <summary>
    ''' Clearing the label here means mode 4 never searches with a client picked earlier.
    ''' </summary>
    Private Sub opTipoFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles opTipoFiltro.SelectedIndexChanged
        lblCliente.Text = ""
        Select Case opTipoFiltro.EditValue
            Case 1
                fraPersonalizado.Visible = True
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = False
                fraCliente.Visible = False
            Case 2
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = True
                fraLembrete.Visible = False
                fraCliente.Visible = False
            Case 3
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = True
                fraCliente.Visible = False
            Case 4
                fraPersonalizado.Visible = False
                fraUltimaChamada.Visible = False
                fraLembrete.Visible = False
                fraCliente.Visible = True
        End Select
    End Sub

    Private Sub fraCliente_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraCliente.CustomButtonClick
        ' Resetting the flag first means a lookup closed without confirming leaves the label
        ' empty; on confirmation stCliente.codigo is what mode 4 searches by.
        stCliente.confirma = False
        stCliente.nomeform = "frmCB_Administrar"
        frmClientesCadastro.ShowDialog()
        If Not stCliente.confirma Then
            lblCliente.Text = ""
        Else
            lblCliente.Text = stCliente.nome
        End If
    End Sub
    Private Sub cmdEnviarSMS_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdEnviarSMS.ItemClick
        ' Commits a checkbox edit still open in the grid, so the count below includes it.
        GridView1.PostEditor()
        Dim Wn_qtd As Integer = qtd_marcados()
        If Wn_qtd = 0 Then
            Rotinas.mensagem("Atenção!", "Marque os registros para envio de SMS.")
            Exit Sub
        End If
        Dim wv_extra As Boolean
        stSMS.qtdsmsextra = 0
        ' Example: with 100 normal and 50 extra credits, 120 checked rows give qtdsmsextra 20 and
        ' need authorization, while 160 rows exceed the 150 total and are refused.
        If Wn_qtd <= wn_creditos Then
            wv_extra = False
            stSMS.qtdsmsextra = 0
        Else
            If Wn_qtd > wn_creditos + wn_creditosextras Then
                Rotinas.mensagem("Atenção!", "Não existe limite de créditos de SMS para enviar as mensagens.")
                Exit Sub
            End If
            stSMS.qtdsmsextra = Wn_qtd - wn_creditos
            wv_extra = True
        End If

        If wv_extra Then
            stSMS.confirmasmsextra = False
            ' The authorization dialog reports its answer in stSMS.confirmasmsextra.
            frmCB_AutorizaSMSExtra.ShowDialog()
            If Not stSMS.confirmasmsextra Then
                Exit Sub
            End If
        End If

        stCashBack.confirmatexto = False
        stCashBack.apenasmsginicial = False
        ' The text dialog sets confirmatexto and fills descricaotexto, texto, codtexto and
        ' codtipocashcupom, all of which the send loop below uses.
        frmCB_SelecionarTexto.ShowDialog()
        If Not stCashBack.confirmatexto Then
            Exit Sub
        End If
        Dim wc_msg As String
        If Wn_qtd = 1 Then
            wc_msg = "Confirma envio da mensagem " & stCashBack.descricaotexto & " para 1 contato ?"
        Else
            wc_msg = "Confirma envio da mensagem " & stCashBack.descricaotexto & " para " & Format(Wn_qtd, "n0") & " contatos ?"
        End If
        If Not Rotinas.confirma("Enviar", wc_msg) Then
            Exit Sub
        End If
        Dim wr As Integer
        Dim wc_mens As String = ""
        Dim wv_vlcompraminima As Single = 0
        ' Credentials come from the first row of cb_parametros and are set once before the loop;
        ' enviosmslocal is passed to enviarSMS to choose how it sends.
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0)("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0)("senha")
        Dim slocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0)("enviosmslocal")
        For wr = 0 To tbCash.Rows.Count - 1
            With tbCash.Rows(wr)
                ' Rows with any retorno are skipped, so a second click does not resend a row that
                ' already succeeded or already returned an error.
                If .Item("ok") = True And .Item("retorno") = "" Then
                    wv_vlcompraminima = 0
                    ' Only type 3 rows carry a minimum purchase value, taken from cb_cupomdesconto
                    ' by the row's cod_cupom; every other row passes 0.
                    If .Item("cod_tipo") = 3 Then
                        wv_vlcompraminima = Rotinas.find_dataset_dec(dsTabelas.Tables("cb_cupomdesconto"), "codigo", "compraminima", .Item("cod_cupom"))
                    End If
                    stSMS.mensagem = RotinasWeb.gerar_mensagem_sms_cashback(stCashBack.texto, .Item("nome"), .Item("dtvalidade"), .Item("vlemissao"), .Item("codigocb"), stCashBack.codtipocashcupom, 0, 1, wv_vlcompraminima, .Item("dtemissao"))
                    stSMS.fone = .Item("celatual")
                    wc_mens = RotinasWeb.enviarSMS(slocal)
                    ' A reply starting with XXX counts as an error: the full text is kept in
                    ' errodetalhe while retorno and mensagem hold just XXX.
                    If Mid(wc_mens, 1, 3) = "XXX" Then
                        .Item("errodetalhe") = wc_mens
                        wc_mens = "XXX"
                    Else
                        .Item("errodetalhe") = ""
                    End If
                    .Item("retorno") = wc_mens
                    .Item("mensagem") = wc_mens
                    ' Only the reply 000 is recorded as a delivered message, with the row index
                    ' passed along.
                    If wc_mens = "000" Then
                        registrar_mensagem_cash_back(.Item("codigo"), .Item("celatual"), stCashBack.codtexto, wr)
                    End If
                End If
            End With
        Next
        ' Reloads the credit counts after sending; if that fails the form is closed.
        If Not carregar_qtd_sms() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdBarItem8_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem8.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The row's client code is swapped into stCliente only while the ficha dialog is open,
        ' then restored so the client chosen for mode 4 is kept.
        Dim wn_codigoanterior = stCliente.codigo
        stCliente.codigo = tbCash.Rows(wn_linhadev(GridView1))("cod_cliente")
        wc_nomeform = Me.Name
        frmFichaClienteCrediario.ShowDialog()
        stCliente.codigo = wn_codigoanterior
    End Sub

    Private Sub cmdBarItem4_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem4.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmCB_AlteraValidadeStatus.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the row's stored contact phone to the one in the client's record, first in the server's
    ''' cb_cabec row and then in the grid.
    ''' </summary>
    Private Sub cmdBarItem5_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem5.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        With tbCash.Rows(wn_linhadev(GridView1))
            ' The update is skipped when the two numbers already match.
            If .Item("celatual") = .Item("fonecelular") Then
                Rotinas.mensagem("Atenção!", "Telefone Celular Atual já é o mesmo do cadastro do cliente.")
                Exit Sub
            End If
            If Not Rotinas.confirma("Atualizar", "Deseja atualizar o celular de contato para este Cupom de acordo com o celular do Cadastro do Cliente ?") Then
                Exit Sub
            End If
            Dim dta As DataTable
            Dim dtc As DataTable
            dta = New DataTable("tabelas")
            dtc = New DataTable("campos")

            ' The update is described as table and field rows, naming cb_cabec by its codigo and
            ' the single celatual field.
            Rotinas.tabelas_IUD_criar(dta, dtc)
            Rotinas.tabelas_IUD_inserirtabela(dta, "update", "cb_cabec", "codigo", .Item("codigo"))
            Rotinas.tabelas_IUD_inserircampo(dtc, "cb_cabec", "celatual", "String", 0, Today, .Item("fonecelular"), 0, False)

            Dim ws As Boolean = True
            Dim tabela_retorno As DataTable = New DataTable
            ' Access type D goes to WebServiceLocal; any other type uses the SOAP retaguarda
            ' client, and either path turns an exception into ws = False while the waiting screen
            ' is always closed.
            If wc_tipoacesso = "D" Then
                Try
                    Rotinas.exibir_aguardando()
                    tabela_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, dta, dtc, "", "", 0)
                Catch ex As Exception
                    ws = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            Else
                Try
                    Rotinas.exibir_aguardando()
                    Dim retaguarda As webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    retaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    retaguarda = Rotinas.criar_obj_web(0)
                    tabela_retorno = retaguarda.atualizar_tabelas_padrao(wn_wregcliente, dta, dtc, "", "", 0)
                Catch ex As Exception
                    ws = False
                Finally
                    Rotinas.fechar_aguardando()
                End Try
            End If
            If Not ws Then
                Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Else
                ' The first returned row holds the server's verdict in vf and its error text in
                ' mensagem.
                If tabela_retorno.Rows(0).Item("vf") = False Then
                    Rotinas.erro_comum(tabela_retorno.Rows(0).Item("mensagem"))
                Else
                    .Item("celatual") = .Item("fonecelular")
                    ' The grid row is changed only after the server accepts, and AcceptChanges
                    ' leaves it marked unmodified.
                    .AcceptChanges()
                End If
            End If
        End With
    End Sub

    Private Sub cmdVerCodigo_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdVerCodigo.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        With tbCash.Rows(wn_linhadev(GridView1))
            ' Shows the redemption code stored in the focused row's codigocb.
            Rotinas.mensagem("Atenção!", "Código de Resgate: " & .Item("codigocb") & ".")
        End With
    End Sub

    Private Sub cmdBarItem6_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem6.ItemClick
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmCB_DetalheMensagens.ShowDialog()
    End Sub

    Private Sub cmdBarItem1_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem1.ItemClick
        ' The three marking buttons share marcar_desmarcar and differ only in the flag and number
        ' passed.
        marcar_desmarcar(True, 0)
    End Sub

    Private Sub cmdBarItem2_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem2.ItemClick
        marcar_desmarcar(True, 100)
    End Sub

    Private Sub cmdBarItem3_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem3.ItemClick
        marcar_desmarcar(False, 0)
    End Sub

    Private Sub cmdBarItem10_LinkClicked(sender As Object, e As ItemClickEventArgs) Handles cmdBarItem10.ItemClick
        frmCB_QuantidadeSMSEnviado.ShowDialog()
    End Sub

    Private Sub cmdSalvaLayout1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSalvaLayout1.ItemClick
        ' The grid layout is saved, and deleted below, under this form's name.
        Rotinas.salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluiLayout2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdExcluiLayout2.ItemClick
        Rotinas.excluir_layout_grid(Me.Name, True)
    End Sub

    Private Sub cmdSair1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
