''' <summary>
''' Checking-account statement screen: Load fetches the cp_contacorrente accounts and selects the
''' first one, and that selection loads its cp_extrato entries into the grid. Posting an entry
''' through lancar reloads the statement, and so does returning from the transfer dialog. Every
''' server call goes to WebServiceLocal when wc_tipoacesso is "D" and to the back-office SOAP client
''' otherwise, with the wait indicator shown around it.
''' </summary>
Public Class frmContaCorrente

    Public tbConta As New DataTable
    Dim tbExtrato As New DataTable

    Private Sub frmContaCorrente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' The value "C" preselects one of the debit/credit options, and that value is sent
        ' unchanged to frmContaCorrente_Lancar.
        optTipoDC.EditValue = "C"
        ' Setting the account raises lookConta_EditValueChanged, which loads the first statement.
        ' Rows(0) relies on carrega_dataset having already rejected an empty account list.
        lookConta.EditValue = tbConta.Rows(0).Item("codigo")
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbConta = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbConta = ws.carrega_cadastro_padrao(wn_wregcliente, "cp_contacorrente", "descricao")
            End If
            fechar_aguardando()
            ' An empty account list closes the form, because Load reads Rows(0) right after this.
            If tb_Vazia(tbConta) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CpcontacorrenteBindingSource.DataSource = tbConta
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' An empty statement is not treated as an error here: the grid is bound to whatever table
    ''' comes back, even one with no rows. The selected account code is sent as the cod_cc filter.
    ''' </summary>
    Function carrega_extrato() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbExtrato = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "cp_extrato", "codigo", "cod_cc", lookConta.EditValue)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbExtrato = ws.carrega_cadastro_padrao_int(wn_wregcliente, "cp_extrato", "codigo", "cod_cc", lookConta.EditValue)
            End If
            fechar_aguardando()
            GridControl1.DataSource = tbExtrato
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub lookConta_EditValueChanged(sender As Object, e As EventArgs) Handles lookConta.EditValueChanged
        ' A cleared lookup would otherwise send a null account code to the server.
        If IsDBNull(lookConta.EditValue) OrElse lookConta.EditValue Is Nothing Then Exit Sub
        carrega_extrato()
    End Sub

    Private Sub navLancar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLancar.LinkClicked
        ' The text is trimmed in place, so a description of only spaces is rejected and the saved
        ' text has no outer blanks.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' Zero and negative amounts are refused, because the debit/credit direction comes from
        ' optTipoDC and not from the sign.
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor do lançamento inválido.")
            calValor.Focus()
            Exit Sub
        End If
        If Not confirma("Lançar", "Confirma lançamento na conta ?") Then Exit Sub
        ' The fields are cleared and the statement reloaded only on success, so a failed post
        ' keeps the user's input for another try.
        If lancar() Then
            txtDescricao.Text = ""
            calValor.Value = 0
            carrega_extrato()
        End If
    End Sub

    ''' <summary>
    ''' Any exception is reported as a connection failure and its own message is dropped. Otherwise
    ''' the first row of the reply decides the result, and when vf is False its mensagem text is
    ''' shown.
    ''' </summary>
    Function lancar() As Boolean
        Dim wl_servidor As Boolean = True
        Dim tb As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.frmContaCorrente_Lancar(wn_wregcliente, lookConta.EditValue, txtDescricao.Text, optTipoDC.EditValue, calValor.Value, stUsuario.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.frmContaCorrente_Lancar(wn_wregcliente, lookConta.EditValue, txtDescricao.Text, optTipoDC.EditValue, calValor.Value, stUsuario.codigo)
            End If
        Catch ex As Exception
            wl_servidor = False
        Finally
            fechar_aguardando()
        End Try
        If Not wl_servidor Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        If tb.Rows(0).Item("vf") = False Then
            erro_comum(tb.Rows(0).Item("mensagem"))
            Return False
        End If
        Return True
    End Function

    Private Sub navTransferir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navTransferir.LinkClicked
        ' The statement is reloaded after the modal dialog closes, whether or not a transfer was
        ' made.
        frmContaCorrenteTransferencia.ShowDialog()
        carrega_extrato()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Extrato da Conta " & lookConta.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
