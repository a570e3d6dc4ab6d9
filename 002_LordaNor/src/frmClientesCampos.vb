''' <summary>
''' Loads the single customer-field configuration row from the server table clientes_configura,
''' shows each column in an option editor or text box, and on confirm sends the edited values back
''' as an update of that table. Loading and saving each choose the service by wc_tipoacesso: "D"
''' uses WebServiceLocal, any other value a SOAP client from criar_obj_web(0), and both pass
''' wn_wregcliente. carrega_dataset must fill the shared tbConfigura before Load reads its first
''' row. The form disposes itself when loading fails, after a save the server accepts, or on cancel.
''' </summary>
Public Class frmClientesCampos

    ''' <summary>
    ''' Replaced by the table the service returns rather than filled in place; Load reads its
    ''' Rows(0) only after carrega_dataset returns True.
    ''' </summary>
    Dim tbConfigura As New DataTable

    Private Sub frmClientesCampos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disposing and exiting on failure means the Rows(0) reads below run only when a table
        ' arrived and tb_Vazia did not report it empty.
        If carrega_dataset() = False Then Dispose() : Exit Sub
        With tbConfigura.Rows(0)
            optsexo.EditValue = .Item("codsexo")
            optecivil.EditValue = .Item("codecivil")
            optnascimento.EditValue = .Item("nascimento")
            optdiames.EditValue = .Item("diames")
            optendereco.EditValue = .Item("endereco")
            optcelular.EditValue = .Item("fonecelular")
            optresidencial.EditValue = .Item("foneres")
            optcomercial.EditValue = .Item("fonecom")
            optemail.EditValue = .Item("email")
            optobs.EditValue = .Item("obs")
            optgrupo1.EditValue = .Item("codgrupo1")
            optgrupo2.EditValue = .Item("codgrupo2")
            ' The same stored group descriptions feed both the editable text boxes and the frame
            ' captions, so captions keep the loaded names while the user edits.
            txtCampo1.Text = .Item("descricaogrupo1")
            txtCampo2.Text = .Item("descricaogrupo2")
            fraGrupo1.Text = .Item("descricaogrupo1")
            fraGrupo2.Text = .Item("descricaogrupo2")
        End With

    End Sub

    ''' <summary>
    ''' Returns True only when the service call returns without throwing and tb_Vazia accepts the
    ''' result; otherwise it shows an error and returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbConfigura.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbConfigura = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "clientes_configura", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created by New is replaced by the one criar_obj_web(0) returns, so
                ' that factory decides the endpoint.
                ws = criar_obj_web(0)
                tbConfigura = ws.carrega_cadastro_padrao(wn_wregcliente, "clientes_configura", "codigo")
            End If
            ' Closed here on the success path and again in Catch, so the wait indicator is closed
            ' whether the call succeeds or throws.
            fechar_aguardando()

            If tb_Vazia(tbConfigura) = True Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming before the checks makes a description of only spaces count as empty, and the
        ' trimmed text is what gets saved.
        txtCampo1.Text = Trim(txtCampo1.Text)
        txtCampo2.Text = Trim(txtCampo2.Text)
        If txtCampo1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do campo GRUPO 1.") : txtCampo1.Focus() : Exit Sub
        End If
        If txtCampo2.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do campo GRUPO 2.") : txtCampo2.Focus() : Exit Sub
        End If
        If confirma("Salvar", "Pode salvar configurações ?") = False Then Exit Sub

        Dim tbCampos As New DataTable("campos")
        tbCampos.Columns.Add("codsexo", GetType(String))
        tbCampos.Columns.Add("codecivil", GetType(String))
        tbCampos.Columns.Add("codgrupo1", GetType(String))
        tbCampos.Columns.Add("codgrupo2", GetType(String))
        tbCampos.Columns.Add("nascimento", GetType(String))
        tbCampos.Columns.Add("diames", GetType(String))
        tbCampos.Columns.Add("endereco", GetType(String))
        tbCampos.Columns.Add("fonecelular", GetType(String))
        tbCampos.Columns.Add("foneres", GetType(String))
        tbCampos.Columns.Add("fonecom", GetType(String))
        tbCampos.Columns.Add("email", GetType(String))
        tbCampos.Columns.Add("obs", GetType(String))
        tbCampos.Columns.Add("descricaogrupo1", GetType(String))
        tbCampos.Columns.Add("descricaogrupo2", GetType(String))
        tbCampos.Rows.Add()
        With tbCampos.Rows(0)
            .Item("codsexo") = optsexo.EditValue
            .Item("codecivil") = optecivil.EditValue
            .Item("nascimento") = optnascimento.EditValue
            .Item("diames") = optdiames.EditValue
            .Item("endereco") = optendereco.EditValue
            .Item("fonecelular") = optcelular.EditValue
            .Item("foneres") = optresidencial.EditValue
            .Item("fonecom") = optcomercial.EditValue
            .Item("email") = optemail.EditValue
            .Item("obs") = optobs.EditValue
            .Item("codgrupo1") = optgrupo1.EditValue
            .Item("codgrupo2") = optgrupo2.EditValue
            .Item("descricaogrupo1") = txtCampo1.Text
            .Item("descricaogrupo2") = txtCampo2.Text
        End With

        ' tabelas_IUD_criar prepares the two request tables; the next call adds one row naming an
        ' "update" of clientes_configura, then one row per column carries its new value.
        Dim tb_IUD_tabelas As New DataTable("tabelas")
        Dim tb_IUD_campos As New DataTable("campos")
        tabelas_IUD_criar(tb_IUD_tabelas, tb_IUD_campos)

        tabelas_IUD_inserirtabela(tb_IUD_tabelas, "update", "clientes_configura", "", 0)

        ' Every column is sent with type "String" and the same 0, Today, 0, 0 arguments, so only
        ' the column name and value differ between these calls.
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "codsexo", "String", 0, Today, optsexo.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "codecivil", "String", 0, Today, optecivil.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "codgrupo1", "String", 0, Today, optgrupo1.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "codgrupo2", "String", 0, Today, optgrupo2.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "nascimento", "String", 0, Today, optnascimento.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "diames", "String", 0, Today, optdiames.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "endereco", "String", 0, Today, optendereco.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "fonecelular", "String", 0, Today, optcelular.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "foneres", "String", 0, Today, optresidencial.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "fonecom", "String", 0, Today, optcomercial.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "email", "String", 0, Today, optemail.EditValue, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "obs", "String", 0, Today, optobs.EditValue, 0, 0)

        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "descricaogrupo1", "String", 0, Today, txtCampo1.Text, 0, 0)
        tabelas_IUD_inserircampo(tb_IUD_campos, "clientes_configura", "descricaogrupo2", "String", 0, Today, txtCampo2.Text, 0, 0)

        ' vg_msg records only whether the service call threw; whether the server accepted the
        ' update is read from the returned table afterwards.
        Dim vg_msg As Boolean = True
        Dim vg_wstb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                vg_wstb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_IUD_tabelas, tb_IUD_campos, "", "", 0)
            Catch ex As Exception
                vg_msg = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                vg_wstb = ws.atualizar_tabelas_padrao(wn_wregcliente, tb_IUD_tabelas, tb_IUD_campos, "", "", 0)
            Catch ex As Exception
                vg_msg = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If vg_msg = False Then
            ' On a failed call the form stays open with the user's edits, so confirming again
            ' retries the save.
            mensagem("Atenção!", "Não foi possível conectar Servidor.") : Exit Sub
        End If

        ' The server reports its result in the first row: a False vf means the update was
        ' rejected, and the mensagem column holds the text shown to the user; the form stays open
        ' in that case.
        If vg_wstb.Rows(0)("vf") = False Then
            erro_comum(vg_wstb.Rows(0)("mensagem")) : Exit Sub
        End If
        ' Reached only after a successful call and a true vf, so the form closes only when the
        ' save went through.
        Dispose()

    End Sub

    ''' <summary>
    ''' Closes the form without sending anything, discarding any edits.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub
End Class
