' Validates a credit client's mobile phone by SMS and enforces that validation before the record
' is accepted. Shared state is the first row of the "clientes", "cred_parametros" and
' "cb_parametros" tables in dsTabelas, plus wd_nowvalidasms and wl_primeiravalidacao, which limit
' how often codes are resent. cmdValidarCelular_Click drives the flow: it generates a code into
' stCrediario, sends it, logs the send through registrar_mensagem_validacao, then opens a dialog.
' It marks the phone validated only if stCrediario.confirmavalidacaocelular is True afterwards.
' Access mode "D" routes service calls to WebServiceLocal; any other mode uses the SOAP client
' from criar_obj_web(0).
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar

Partial Public Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the service's answer for this number and client code. If the call throws, the
    ''' exception is swallowed and the initial True is returned.
    ''' </summary>
    Function verificacao_celular_duplicado(wc_fonecelular As String, wn_codcli As Integer) As Boolean
        Dim wl_retorno As Boolean = True
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                wl_retorno = WebServiceLocal.frmClientes_VerificarCelularCadastrado(wn_wregcliente, wc_fonecelular, wn_codcli)
            Catch ex As Exception
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_web = criar_obj_web(0)
                wl_retorno = ws_web.frmClientes_VerificarCelularCadastrado(wn_wregcliente, wc_fonecelular, wn_codcli)
            Catch ex As Exception
            Finally
                fechar_aguardando()
            End Try
        End If
        Return wl_retorno
    End Function
    ''' <summary>
    ''' Returns True at once when validation is switched off in cred_parametros. Otherwise it
    ''' requires the validated flag, a validation date, and a date no older than diasvalidadecel
    ''' days, showing a message on each failure.
    ''' </summary>
    Function consiste_validacao_celular() As Boolean
        If dsTabelas.Tables("cred_parametros").Rows(0)("validacaocelativa") = True Then
            If dsTabelas.Tables("clientes").Rows(0)("celvalidado") = False Then
                mensagem("Atenção!", "Obrigatório validar o celular do cliente.")
                Return False
            ElseIf IsDBNull(dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao")) Then
                mensagem("Atenção!", "Obrigatório validar o celular do cliente.")
                Return False
            Else
                Dim wd_dtvalidade As Date = dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao")
                Dim wn_dias As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("diasvalidadecel")
                Dim wn_dias_validados As Integer = DateDiff(DateInterval.Day, wd_dtvalidade, Today)
                ' Example: with diasvalidadecel 30, a phone validated 30 days ago gives 30, which
                ' is not greater than 30, so it passes; at 31 days it is rejected.
                If wn_dias_validados > wn_dias Then
                    mensagem("Atenção!", "Obrigatório solicitar nova validação de celular do cliente.")
                    Return False
                End If
            End If
        End If
        Return True
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        If confirma("Sair", "Deseja sair sem salvar cadastro ?") = True Then
            ' Closes the form without saving once the user confirms.
            Me.Dispose()
        End If
    End Sub
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        If txtCPF.Text <> "" Then
            ' Copies the CPF to the clipboard only when the field is not empty.
            My.Computer.Clipboard.SetText(txtCPF.Text)
        End If
    End Sub
    Private Sub cmdValidarCelular_Click(sender As Object, e As EventArgs) Handles cmdValidarCelular.Click
        If Trim(txtFoneCel.Text) = "" Then
            mensagem("Atenção!", "Informe o Número do celular do cliente.")
            txtFoneCel.Focus()
            Exit Sub
        ElseIf dsTabelas.Tables("clientes").Rows(0)("celvalidado") = True AndAlso Not IsDBNull(dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao")) Then
            Dim wd_dtvalidade As Date = dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao")
            Dim wn_dias As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("diasvalidadecel")
            Dim wn_dias_validados As Integer = DateDiff(DateInterval.Day, wd_dtvalidade, Today)
            If wn_dias_validados < wn_dias Then
                mensagem("Atenção!", "Validação do celular dentro do prazo.")
                Exit Sub
            End If
        End If
        ' After the first send, another request is refused until DateDiff reports at least one
        ' minute since wd_nowvalidasms.
        If wl_primeiravalidacao = False Then
            Dim wn_minutos As Integer = DateDiff(DateInterval.Minute, wd_nowvalidasms, Now)
            If wn_minutos < 1 Then
                mensagem("Atenção!", "Aguarde para solicitar nova validação.")
                Exit Sub
            End If
        End If
        If confirma("SMS", "Enviar SMS de para confirmação de Celular ?") = False Then
            Exit Sub
        End If
        ' The timestamp is taken before sending, so even a failed send starts the wait.
        wd_nowvalidasms = Now
        wl_primeiravalidacao = False
        Dim wl_enviosmslocal As Boolean = dsTabelas.Tables("cb_parametros").Rows(0)("enviosmslocal")
        stSMS.usuario = dsTabelas.Tables("cb_parametros").Rows(0)("usuario")
        stSMS.senha = dsTabelas.Tables("cb_parametros").Rows(0)("senha")
        stSMS.fone = txtFoneCel.Text
        ' The code is kept in stCrediario, where it is visible outside this method.
        stCrediario.codigovalidacaocelular = gerar_randomico_confirmacao_celular()
        stSMS.mensagem = "Codigo de Validacao para Cadastro de Crediario: " & stCrediario.codigovalidacaocelular
        Dim wc_retorno As String = enviarSMS(wl_enviosmslocal)
        ' "000" counts as success; any other code is translated through cb_retornosms. The send is
        ' logged and the dialog opened either way.
        If wc_retorno <> "000" Then
            Dim wc_erro As String = retorna_erro_sms(wc_retorno)
            mensagem("Atenção!", "Não foi possível enviar a mensagem. Erro: " & wc_erro)
        End If
        registrar_mensagem_validacao(txtFoneCel.Text)
        ' Reset before the dialog, so only the dialog setting it True marks the phone validated.
        stCrediario.confirmavalidacaocelular = False
        frmCredValidadarCelular.ShowDialog()
        If stCrediario.confirmavalidacaocelular Then
            dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao") = Today
            dsTabelas.Tables("clientes").Rows(0)("celvalidado") = True
            dtValidadeCelular.EditValue = Today
            txtFoneCel.Enabled = False
        End If
    End Sub
    Function gerar_randomico_confirmacao_celular() As String
        Dim wc_celular As String = ""
        ' Static keeps one generator across calls instead of creating one per code.
        Static wc_aleatorio As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim wb_bytes(3) As Byte
        wc_aleatorio.GetBytes(wb_bytes)
        ' Four random bytes read as UInt32, Mod 899999, give 0 to 899998; adding 100000 yields
        ' 100000 to 999998, so the code always has six digits. Example: remainder 23 gives 100023.
        Dim wn_valor As Integer = 100000 + CInt(BitConverter.ToUInt32(wb_bytes, 0) Mod 899999UI)
        wc_celular = strzeron(wn_valor, 6)
        Return wc_celular
    End Function
    ''' <summary>
    ''' Scans cb_retornosms in order and returns the message of the first row whose codretorno
    ''' matches. Returns "ERRO DESCONHECIDO" when none match or the table is empty.
    ''' </summary>
    Function retorna_erro_sms(wc_codigo As String) As String
        Dim wc_retorno As String = "ERRO DESCONHECIDO"
        Dim wn_i As Integer
        For wn_i = 0 To dsTabelas.Tables("cb_retornosms").Rows.Count - 1
            Dim regs As DataRow = dsTabelas.Tables("cb_retornosms").Rows(wn_i)
            If regs("codretorno") = wc_codigo Then
                wc_retorno = regs("mensagem")
                Exit For
            End If
            regs = Nothing
        Next
        Return wc_retorno
    End Function
    ''' <summary>
    ''' Builds an insert description for cb_mensagem with date, time text, phone and msgextra 1,
    ''' then sends it through the same local or remote route. Returns False if the call throws or
    ''' the first returned row's vf is False.
    ''' </summary>
    Function registrar_mensagem_validacao(wc_celular As String) As Boolean
        ' Produces zero-padded HH:mm:ss text, e.g. 9:05:03 becomes "09:05:03".
        Dim wc_hrmensagem As String = strzeron(Hour(Now), 2) & ":" & strzeron(Minute(Now), 2) & ":" & strzeron(Second(Now), 2)
        Dim wdt_tabelas As New DataTable("tabelas")
        Dim wdt_campos As New DataTable("campos")
        tabelas_IUD_criar(wdt_tabelas, wdt_campos)
        tabelas_IUD_inserirtabela(wdt_tabelas, "insert", "cb_mensagem", "", 0)
        tabelas_IUD_inserircampo(wdt_campos, "cb_mensagem", "dtmensagem", "Date", 0, Today, "", 0, False)
        tabelas_IUD_inserircampo(wdt_campos, "cb_mensagem", "hrmensagem", "Time", 0, Today, wc_hrmensagem, 0, False)
        tabelas_IUD_inserircampo(wdt_campos, "cb_mensagem", "celmensagem", "String", 0, Today, wc_celular, 0, True)
        tabelas_IUD_inserircampo(wdt_campos, "cb_mensagem", "msgextra", "Int", 1, Today, "", 0, True)
        Dim wl_retorno As Boolean = True
        Dim dt_Ret As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt_Ret = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, wdt_tabelas, wdt_campos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_web = criar_obj_web(0)
                dt_Ret = ws_web.atualizar_tabelas_padrao(wn_wregcliente, wdt_tabelas, wdt_campos, "", "", 0)
            Catch ex As Exception
                wl_retorno = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_retorno = False Then
            Return False
        End If
        ' The service must return at least one row for this check.
        If dt_Ret.Rows(0)("vf") = False Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Allowed only for an already validated phone; an unvalidated number can simply be retyped.
    ''' </summary>
    Private Sub navTrocarCelular_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navTrocarCelular.LinkClicked
        If Trim(txtFoneCel.Text) = "" Then
            mensagem("Atenção!", "Não foi informado celular para troca.")
            txtFoneCel.Focus()
            Exit Sub
        End If
        If dsTabelas.Tables("clientes").Rows(0)("celvalidado") = False Then
            mensagem("Atenção!", "Celular ainda não foi validado. Pode ser alterado diretamente digitando um novo celular.")
            txtFoneCel.Focus()
            Exit Sub
        End If
        If confirma("Troca Celular", "Deseja trocar o celular do cliente ?" & vbCrLf & "Será necessária nova validação via SMS.") = False Then
            Exit Sub
        End If
        ' Clearing both the date and the flag makes consiste_validacao_celular fail until a new
        ' SMS validation completes. Re-enabling the field lets the user type the new number.
        dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao") = System.DBNull.Value
        dsTabelas.Tables("clientes").Rows(0)("celvalidado") = False
        dsTabelas.Tables("clientes").Rows(0)("fonecelular") = ""
        txtFoneCel.Text = ""
        txtFoneCel.Enabled = True
    End Sub
End Class
