' Validates a customer entered on this form, saves it through a web service, and fills address
' fields from a postal code lookup. The save handler runs consistencia_campos first. That check
' trims the text fields and tests required fields: some are always required, others only when the
' first row of a "clientes_configura" table, copied from the calling form, marks them. The form's
' values then go into a one-row DataTable, which is sent either through WebServiceLocal or a SOAP
' client, depending on wc_tipoacesso. On success the same values are written into the caller's
' tbClientes row and this form is disposed. stCliente.nomeform picks the caller, and
' stCliente.codigo decides whether a new row is added, so both must be set before saving.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, showing a message, focusing
    ''' that control and returning False; True comes back only after every check passes. The save
    ''' handler relies on this to keep invalid data away from the service.
    ''' </summary>
    Public Function consistencia_campos() As Boolean
        ' Trimming in place comes first, so a field holding only spaces counts as empty below, and
        ' the trimmed text is what the save handler later copies into the record.
        txtNome.Text = Trim(txtNome.Text)
        txtDiaMes.Text = Trim(txtDiaMes.Text)
        txtFoneCel.Text = Trim(txtFoneCel.Text)
        txtFoneRes.Text = Trim(txtFoneRes.Text)
        txtFoneCom.Text = Trim(txtFoneCom.Text)
        txtEmail.Text = Trim(txtEmail.Text)
        txtCEP.Text = Trim(txtCEP.Text)
        cmbTipoLogradouro.Text = Trim(cmbTipoLogradouro.Text)
        txtLogradouro.Text = Trim(txtLogradouro.Text)
        txtNumero.Text = Trim(txtNumero.Text)
        txtComplemento.Text = Trim(txtComplemento.Text)
        txtBairro.Text = Trim(txtBairro.Text)
        txtCidade.Text = Trim(txtCidade.Text)
        txtObs.Text = Trim(txtObs.Text)
        If txtNome.Text = "" Then
            mensagem("Atenção!", "Informe o nome do cliente.")
            txtNome.Focus()
            Return False
        ElseIf cmbSexo.EditValue = 0 Then
            mensagem("Atenção!", "Informe o sexo do cliente.")
            cmbSexo.Focus()
            Return False
        ElseIf cmbEcivil.EditValue = 0 Then
            mensagem("Atenção!", "Informe o estado civil do cliente.")
            cmbEcivil.Focus()
            Return False
        ElseIf cmbGrupo1.EditValue = 0 Then
            ' The message takes the group frame's caption, so it names the group as the form
            ' labels it.
            mensagem("Atenção!", "Informe o " + fraGrupo1.Text + " do cliente.")
            cmbGrupo1.Focus()
            Return False
        ElseIf cmbGrupo2.EditValue = 0 Then
            mensagem("Atenção!", "Informe o " + fraGrupo2.Text + " do cliente.")
            cmbGrupo2.Focus()
            Return False
        Else
            ' wf_cep becomes True when the whole address block must be checked after the
            ' configuration-driven tests.
            Dim wf_cep As Boolean = False
            Dim tb1 = New DataTable
            ' Any nomeform other than "frmClientesCadastro" reads the configuration from
            ' frmClientesPerfil. Rows(0) is read below without a row-count check, so the table
            ' needs at least one row.
            If stCliente.nomeform = "frmClientesCadastro" Then
                tb1 = My.Forms.frmClientesCadastro.dsTabelas.Tables("clientes_configura").Copy
            Else
                tb1 = My.Forms.frmClientesPerfil.dsTabelas.Tables("clientes_configura").Copy
            End If
            With tb1.Rows(0)
                ' A configuration value of "O" makes the field mandatory; any other value leaves
                ' it optional.
                If .Item("nascimento") = "O" Then
                    If dtNascimento.EditValue = Nothing Then
                        mensagem("Atenção!", "Informe a data de nascimento do cliente.")
                        dtNascimento.Focus()
                        Return False
                    End If
                End If
                If .Item("diames") = "O" Then
                    If txtDiaMes.Text = "" Then
                        mensagem("Atenção!", "Informe o dia/mês de aniversário do cliente.")
                        txtDiaMes.Focus()
                        Return False
                    End If
                End If
                ' The day/month format is checked whenever the field has text, even when the
                ' configuration leaves it optional.
                If Not txtDiaMes.Text = "" Then
                    If Not consiste_dia_mes() Then
                        mensagem("Atenção!", "Dia/mês de aniversário do cliente inválido.")
                        txtDiaMes.Focus()
                        Return False
                    End If
                End If
                If .Item("fonecelular") = "O" Then
                    If txtFoneCel.Text = "" Then
                        mensagem("Atenção!", "Informe o telefone celular do cliente.")
                        txtFoneCel.Focus()
                        Return False
                    End If
                End If
                If .Item("foneres") = "O" Then
                    If txtFoneRes.Text = "" Then
                        mensagem("Atenção!", "Informe o telefone residencial do cliente.")
                        txtFoneRes.Focus()
                        Return False
                    End If
                End If
                If .Item("fonecom") = "O" Then
                    If txtFoneCom.Text = "" Then
                        mensagem("Atenção!", "Informe o telefone comercial do cliente.")
                        txtFoneCom.Focus()
                        Return False
                    End If
                End If
                If .Item("email") = "O" Then
                    If txtEmail.Text = "" Then
                        mensagem("Atenção!", "Informe o e-mail do cliente.")
                        txtEmail.Focus()
                        Return False
                    End If
                End If
                ' The address is checked as a whole when the configuration requires it, or when a
                ' CEP was typed anyway. If the address is optional and the CEP is empty, all
                ' address checks are skipped, even with a street filled in. Complement and state
                ' are never required.
                If .Item("endereco") = "O" Then
                    wf_cep = True
                Else
                    If txtCEP.Text <> "" Then
                        wf_cep = True
                    End If
                End If
            End With
            If wf_cep Then
                If txtCEP.Text = "" Then
                    mensagem("Atenção!", "Informe o CEP do endereço.")
                    txtCEP.Focus()
                    Return False
                ElseIf cmbTipoLogradouro.Text = "" Then
                    mensagem("Atenção!", "Informe o tipo de logradouro do endereço.")
                    cmbTipoLogradouro.Focus()
                    Return False
                ElseIf txtLogradouro.Text = "" Then
                    mensagem("Atenção!", "Informe o logradouro do endereço.")
                    txtLogradouro.Focus()
                    Return False
                ElseIf txtNumero.Text = "" Then
                    mensagem("Atenção!", "Informe o número do endereço.")
                    txtNumero.Focus()
                    Return False
                ElseIf txtBairro.Text = "" Then
                    mensagem("Atenção!", "Informe o bairro do endereço.")
                    txtBairro.Focus()
                    Return False
                ElseIf txtCidade.Text = "" Then
                    mensagem("Atenção!", "Informe a cidade do endereço.")
                    txtCidade.Focus()
                    Return False
                End If
            End If
            ' The observation rule is checked last, after the address, so an address error is
            ' reported first.
            If tb1.Rows(0).Item("obs") = "O" Then
                If txtObs.Text = "" Then
                    mensagem("Atenção!", "Informe a observação para o cliente.")
                    txtObs.Focus()
                    Return False
                End If
            End If
            Return True
        End If
    End Function
    ''' <summary>
    ''' Expects the text as day, separator, month: characters 1-2 are the day and 4-5 the month, so
    ''' "15/08" gives day 15 and month 8. The day and month parts must be numeric, or the text is
    ''' invalid. February allows day 29 because no year is known.
    ''' </summary>
    Public Function consiste_dia_mes() As Boolean
        Dim wn_dia As Integer
        Dim wn_mes As Integer
        ' Mid returns a shorter or empty string past the end of the text, and TryParse fails on
        ' that, so text under four characters is invalid. Example: "1/08" gives "1/" as the day
        ' part, which fails to parse. Character 3 is never examined, so "15-08" passes like
        ' "15/08".
        If Not Integer.TryParse(Mid(txtDiaMes.Text, 1, 2), wn_dia) OrElse Not Integer.TryParse(Mid(txtDiaMes.Text, 4, 2), wn_mes) Then
            Return False
        End If
        If wn_dia < 1 Or wn_dia > 31 Then
            Return False
        End If
        If wn_mes < 1 Or wn_mes > 12 Then
            Return False
        End If
        ' Months not listed keep the 31-day limit set above. Example: "31/04" has day 31, which
        ' exceeds 30, so it returns False, while "29/02" passes.
        Select Case wn_mes
            Case 2
                If wn_dia > 29 Then
                    Return False
                End If
            Case 4, 6, 9, 11
                If wn_dia > 30 Then
                    Return False
                End If
        End Select

        Return True
    End Function
    ''' <summary>
    ''' Handles the navSalvar link. Nothing is built or sent unless validation passes. A failure at
    ''' any later step exits with the form still open and its data intact.
    ''' </summary>
    Private Sub navAtualizar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If Not consistencia_campos() Then
            Exit Sub
        End If
        ' Builds a single-row table with the column names passed to frmClientes_SalvarCadastro;
        ' the same row is copied into the caller's grid after a successful save.
        Dim tbCliente = New DataTable("cliente")
        tbCliente.Columns.Add("codigo", GetType(Integer))
        tbCliente.Columns.Add("nome", GetType(String))
        tbCliente.Columns.Add("codpessoa", GetType(Integer))
        tbCliente.Columns.Add("cpf", GetType(String))
        tbCliente.Columns.Add("cnpj", GetType(String))
        tbCliente.Columns.Add("codsexo", GetType(Integer))
        tbCliente.Columns.Add("codecivil", GetType(Integer))
        tbCliente.Columns.Add("codgrupo1", GetType(Integer))
        tbCliente.Columns.Add("codgrupo2", GetType(Integer))
        tbCliente.Columns.Add("nascimento", GetType(Date))
        tbCliente.Columns.Add("diames", GetType(String))
        tbCliente.Columns.Add("cep", GetType(String))
        tbCliente.Columns.Add("tipologradouro", GetType(String))
        tbCliente.Columns.Add("logradouro", GetType(String))
        tbCliente.Columns.Add("numero", GetType(String))
        tbCliente.Columns.Add("complemento", GetType(String))
        tbCliente.Columns.Add("bairro", GetType(String))
        tbCliente.Columns.Add("cidade", GetType(String))
        tbCliente.Columns.Add("estado", GetType(String))
        tbCliente.Columns.Add("fonecelular", GetType(String))
        tbCliente.Columns.Add("foneres", GetType(String))
        tbCliente.Columns.Add("fonecom", GetType(String))
        tbCliente.Columns.Add("email", GetType(String))
        tbCliente.Columns.Add("obs", GetType(String))
        tbCliente.Rows.Add()
        With tbCliente.Rows(0)
            ' A code of 0 from stCliente marks a new customer; that decides below whether a row is
            ' appended and whether the server's code is taken.
            .Item("codigo") = stCliente.codigo
            .Item("nome") = txtNome.Text
            .Item("codpessoa") = optPessoa.EditValue
            ' Only one document number is kept. optPessoa 1 sends the CPF and an empty CNPJ; any
            ' other value sends the CNPJ and an empty CPF.
            If optPessoa.EditValue = 1 Then
                .Item("cpf") = txtCPF.Text
                .Item("cnpj") = ""
            Else
                .Item("cpf") = ""
                .Item("cnpj") = txtCNPJ.Text
            End If
            .Item("codsexo") = cmbSexo.EditValue
            .Item("codecivil") = cmbEcivil.EditValue
            .Item("codgrupo1") = cmbGrupo1.EditValue
            .Item("codgrupo2") = cmbGrupo2.EditValue

            ' An empty date control is stored as DBNull, so the Date column holds a database null
            ' instead of a date value.
            If dtNascimento.EditValue = Nothing Then
                .Item("nascimento") = DBNull.Value
            Else
                .Item("nascimento") = dtNascimento.EditValue
            End If
            .Item("diames") = txtDiaMes.Text
            .Item("cep") = txtCEP.Text
            .Item("tipologradouro") = cmbTipoLogradouro.Text
            .Item("logradouro") = txtLogradouro.Text
            .Item("numero") = txtNumero.Text
            .Item("complemento") = txtComplemento.Text
            .Item("bairro") = txtBairro.Text
            .Item("cidade") = txtCidade.Text
            .Item("estado") = cmbEstado.EditValue
            .Item("fonecelular") = txtFoneCel.Text
            .Item("foneres") = txtFoneRes.Text
            .Item("fonecom") = txtFoneCom.Text
            .Item("email") = txtEmail.Text
            .Item("obs") = txtObs.Text
        End With
        ' The vendor code is read from the first row of the caller's "loja" table only when called
        ' from frmClientesCadastro; from the other caller, 0 is sent.
        Dim wn_vendedor As Integer = 0
        If stCliente.nomeform = "frmClientesCadastro" Then
            wn_vendedor = My.Forms.frmClientesCadastro.dsTabelas.Tables("loja").Rows(0)("codigo")
        End If
        ' wf_ok turns False if the service call throws. The waiting indicator is closed in Finally
        ' on both paths, so it cannot stay open after an error.
        Dim wf_ok As Boolean = True
        Dim tbRetorno = New DataTable
        ' An access type of "D" calls WebServiceLocal directly; any other value goes through the
        ' SOAP client returned by criar_obj_web(0). Both paths pass the same four arguments.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRetorno = WebServiceLocal.frmClientes_SalvarCadastro(wn_wregcliente, wn_vendedor, stUsuario.codigo, tbCliente)
            Catch ex As Exception
                wf_ok = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim web = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                web = criar_obj_web(0)
                tbRetorno = web.frmClientes_SalvarCadastro(wn_wregcliente, wn_vendedor, stUsuario.codigo, tbCliente)
            Catch ex As Exception
                wf_ok = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' Every exception from either call is reported as a connection failure, with no detail
        ' from the exception.
        If Not wf_ok Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first returned row carries a "vf" success flag and a "mensagem" text. When the flag
        ' is False, that text is shown and no local table changes.
        If tbRetorno.Rows(0).Item("vf") = False Then
            erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        ' For a new customer (codigo 0), a blank row is appended to the caller's tbClientes and
        ' its index is the last one. Otherwise the index comes from wn_linhadev applied to the
        ' caller's GridView1.
        Dim wn_linha As Integer
        If stCliente.nomeform = "frmClientesCadastro" Then
            If stCliente.codigo = 0 Then
                My.Forms.frmClientesCadastro.tbClientes.Rows.Add()
                wn_linha = My.Forms.frmClientesCadastro.tbClientes.Rows.Count - 1
            Else
                wn_linha = wn_linhadev(My.Forms.frmClientesCadastro.GridView1)
            End If
            With My.Forms.frmClientesCadastro.tbClientes.Rows(wn_linha)
                If stCliente.codigo = 0 Then
                    ' Only a new row takes the code returned by the server; an existing row keeps
                    ' its own code.
                    .Item("codigo") = tbRetorno.Rows(0).Item("codigo")
                End If
                .Item("nome") = tbCliente.Rows(0).Item("nome")
                .Item("codpessoa") = tbCliente.Rows(0).Item("codpessoa")
                .Item("cpf") = tbCliente.Rows(0).Item("cpf")
                .Item("cnpj") = tbCliente.Rows(0).Item("cnpj")
                .Item("codsexo") = tbCliente.Rows(0).Item("codsexo")
                .Item("codecivil") = tbCliente.Rows(0).Item("codecivil")
                .Item("codgrupo1") = tbCliente.Rows(0).Item("codgrupo1")
                .Item("codgrupo2") = tbCliente.Rows(0).Item("codgrupo2")
                .Item("nascimento") = tbCliente.Rows(0).Item("nascimento")
                .Item("diames") = tbCliente.Rows(0).Item("diames")
                .Item("cep") = tbCliente.Rows(0).Item("cep")
                .Item("tipologradouro") = tbCliente.Rows(0).Item("tipologradouro")
                .Item("logradouro") = tbCliente.Rows(0).Item("logradouro")
                .Item("numero") = tbCliente.Rows(0).Item("numero")
                .Item("complemento") = tbCliente.Rows(0).Item("complemento")
                .Item("bairro") = tbCliente.Rows(0).Item("bairro")
                .Item("cidade") = tbCliente.Rows(0).Item("cidade")
                .Item("estado") = tbCliente.Rows(0).Item("estado")
                .Item("fonecelular") = tbCliente.Rows(0).Item("fonecelular")
                .Item("foneres") = tbCliente.Rows(0).Item("foneres")
                .Item("fonecom") = tbCliente.Rows(0).Item("fonecom")
                .Item("email") = tbCliente.Rows(0).Item("email")
                .Item("obs") = tbCliente.Rows(0).Item("obs")
                ' datacadastro is set locally to today's date, not read from the server.
                ' AcceptChanges then marks the row unchanged, so the caller's table holds it as
                ' current data rather than a pending edit.
                .Item("datacadastro") = Today()
                .AcceptChanges()
            End With
        Else
            If stCliente.codigo = 0 Then
                My.Forms.frmClientesPerfil.tbClientes.Rows.Add()
                wn_linha = My.Forms.frmClientesPerfil.tbClientes.Rows.Count - 1
            Else
                wn_linha = wn_linhadev(My.Forms.frmClientesPerfil.GridView1)
            End If
            With My.Forms.frmClientesPerfil.tbClientes.Rows(wn_linha)
                If stCliente.codigo = 0 Then
                    .Item("codigo") = tbRetorno.Rows(0).Item("codigo")
                End If
                .Item("nome") = tbCliente.Rows(0).Item("nome")
                .Item("codpessoa") = tbCliente.Rows(0).Item("codpessoa")
                .Item("cpf") = tbCliente.Rows(0).Item("cpf")
                .Item("cnpj") = tbCliente.Rows(0).Item("cnpj")
                .Item("codsexo") = tbCliente.Rows(0).Item("codsexo")
                .Item("codecivil") = tbCliente.Rows(0).Item("codecivil")
                .Item("codgrupo1") = tbCliente.Rows(0).Item("codgrupo1")
                .Item("codgrupo2") = tbCliente.Rows(0).Item("codgrupo2")
                .Item("nascimento") = tbCliente.Rows(0).Item("nascimento")
                .Item("diames") = tbCliente.Rows(0).Item("diames")
                .Item("cep") = tbCliente.Rows(0).Item("cep")
                .Item("tipologradouro") = tbCliente.Rows(0).Item("tipologradouro")
                .Item("logradouro") = tbCliente.Rows(0).Item("logradouro")
                .Item("numero") = tbCliente.Rows(0).Item("numero")
                .Item("complemento") = tbCliente.Rows(0).Item("complemento")
                .Item("bairro") = tbCliente.Rows(0).Item("bairro")
                .Item("cidade") = tbCliente.Rows(0).Item("cidade")
                .Item("estado") = tbCliente.Rows(0).Item("estado")
                .Item("fonecelular") = tbCliente.Rows(0).Item("fonecelular")
                .Item("foneres") = tbCliente.Rows(0).Item("foneres")
                .Item("fonecom") = tbCliente.Rows(0).Item("fonecom")
                .Item("email") = tbCliente.Rows(0).Item("email")
                .Item("obs") = tbCliente.Rows(0).Item("obs")
                .Item("datacadastro") = Today()
                .AcceptChanges()
            End With
        End If
        ' The form is disposed only after the caller's row has been updated. Every failure path
        ' has already exited, leaving the form open.
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' Replaces the combo's items with a fixed list of street-type abbreviations. It always returns
    ''' True, so callers cannot use the result to detect a problem.
    ''' </summary>
    Public Function carrega_combo_tipo_logradouro(cbmtl As ComboBoxEdit) As Boolean
        With cbmtl.Properties.Items
            .Clear()
            .Add("RUA")
            .Add("AV")
            .Add("EST")
            .Add("TV")
            .Add("AL")
            .Add("PÇA")
            .Add("PQ")
            .Add("QUADRA")
        End With
        Return True
    End Function
    ''' <summary>
    ''' Discards unsaved input when the user confirms; declining keeps the form open with its data.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        If confirma("Sair", "Pode sair sem Salvar?") Then
            MyBase.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' The length test uses the trimmed CEP, so fewer than 8 characters is rejected. Longer text,
    ''' such as a CEP typed with a hyphen, passes and is sent to the lookup untrimmed.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If Len(Trim(txtCEP.Text)) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If
        ' Clearing first ensures a row from an earlier lookup cannot be read when this one finds
        ' nothing.
        DsClientes1.completa_cep.Rows.Clear()
        popular_tabela_cep(txtCEP.Text, 1, DsClientes1.completa_cep)
        If DsClientes1.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
            Exit Sub
        End If
        With DsClientes1.completa_cep.Rows(0)
            ' Each value is cut to at most 10, 60, 40 and 40 characters and uppercased before
            ' filling the controls; the state goes to the combo's EditValue unchanged.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
        End With
        ' Focus moves to the number field, which the lookup does not fill and which the address
        ' check requires.
        txtNumero.Focus()
    End Sub
    ''' <summary>
    ''' After a birth date is entered, the day/month field is rebuilt from that date with
    ''' strzeron(…, 2) around a slash, replacing anything typed there. That is the day, separator,
    ''' month layout that consiste_dia_mes reads.
    ''' </summary>
    Private Sub dtNascimento_LostFocus(sender As Object, e As EventArgs) Handles dtNascimento.LostFocus
        If dtNascimento.EditValue <> Nothing Then
            If IsDate(dtNascimento.EditValue) Then
                txtDiaMes.Text = strzeron(dtNascimento.DateTime.Day, 2) & "/" & strzeron(dtNascimento.DateTime.Month, 2)
            End If
        End If

    End Sub

End Class
