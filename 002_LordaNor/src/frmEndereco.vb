' Edits one address record held in shared public variables: stEndereco carries the caller's
' settings (calling form name, operation, person type, default name and state), and
' stEnderecoLinha is the data row that is read and written. On load, the state and address-type
' lookup tables come from either a local or a web service, chosen by the access type. They are
' bound to the combos, and the fields are filled either with defaults for an insert or from the
' row. Confirm validates the required fields, writes them back to the row inside
' BeginEdit/EndEdit, sets stEndereco.confirma and disposes the form. Cancel only disposes. A CEP
' lookup fills the street fields, and CPF/CNPJ lost-focus handlers recolour those fields.
Imports LordaNor.webLordaNorRetaguarda
Imports LordaNor.VariaveisPublicas

Public Class frmEndereco

    ''' <summary>
    ''' States keyed by "sigla", bound through AestadoBindingSource; the object is replaced on each
    ''' load by the service result.
    ''' </summary>
    Dim tba_estado As New DataTable
    ''' <summary>
    ''' Address types keyed by "codigo"; its first row supplies the default type for an insert.
    ''' </summary>
    Dim tbapoioendereco As New DataTable

    ''' <summary>
    ''' Shown fires after Load, so focus given here reaches the name field once the form is visible.
    ''' </summary>
    Private Sub frmEndereco_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtRazao.Focus()
    End Sub
    ''' <summary>
    ''' A failed load disposes the form before the frames are positioned, so nothing else in this
    ''' handler runs.
    ''' </summary>
    Private Sub frmEndereco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If

        posiciona_frame_pessoa()

        ' Runs after carregar_dataset has set fraTipo.Visible from stEndereco.mostrartipo, so
        ' these five caller names override that flag; any other name keeps it.
        Select Case VariaveisPublicas.stEndereco.form
            Case "frmFornecedorManutencao"
                fraTipo.Visible = True
            Case "frmNFE_emissor"
                fraTipo.Visible = False
            Case "frmNFE_emissornovo"
                fraTipo.Visible = False
            Case "frmNFE_transporte"
                fraTipo.Visible = False
            Case "frmNFE_destino"
                fraTipo.Visible = False
        End Select

    End Sub
    ''' <summary>
    ''' Returns True only when both lookup tables have rows and the fields are filled. Any
    ''' exception, such as a service failure, a missing column or a DBNull assigned to Text, is
    ''' shown to the user and also yields False.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tba_estado.Rows.Clear()
        tbapoioendereco.Rows.Clear()


        Try
            exibir_aguardando()

            'Local
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tba_estado = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "a_estado", "sigla")
                tbapoioendereco = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "apoioendereco", "codigo")
                'Web
            Else
                Dim WSRetaguarda = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client actually used for both calls is the one returned by criar_obj_web(0).
                WSRetaguarda = criar_obj_web(0)
                tba_estado = WSRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "a_estado", "sigla")
                tbapoioendereco = WSRetaguarda.carrega_cadastro_padrao(wn_wregcliente, "apoioendereco", "codigo")
            End If
            fechar_aguardando()


            ' Either table being empty aborts the load; the waiting indicator is already closed at
            ' this point.
            If tb_Vazia(tba_estado) Or tb_Vazia(tbapoioendereco) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens before any EditValue is set so the combos can match the assigned
            ' keys.
            AestadoBindingSource.DataSource = tba_estado
            AenderecoBindingSource.DataSource = tbapoioendereco

            ' The street-type combo is filled before "RUA" is set as its default below.
            carrega_combo_tipo_logradouro(cmbTipoLogradouro)
            fraTipo.Visible = VariaveisPublicas.stEndereco.mostrartipo

            ' "I" starts a blank record with only the name and state taken from stEndereco.
            ' Rows(0) is safe here because empty tables were rejected above. Any other operation
            ' loads from stEnderecoLinha.
            If VariaveisPublicas.stEndereco.operacao = "I" Then
                txtRazao.Text = VariaveisPublicas.stEndereco.razao

                txtCNPJ.Text = ""
                txtIE.Text = ""
                txtCPF.Text = ""
                txtRG.Text = ""

                cmbTipoEndereco.EditValue = tbapoioendereco.Rows(0).Item("codigo")
                cmbEstado.EditValue = VariaveisPublicas.stEndereco.estado

                cmbTipoLogradouro.Text = "RUA"
                txtCEP.Text = ""
                txtLogradouro.Text = ""
                txtNumero.Text = ""
                txtComplemento.Text = ""
                txtBairro.Text = ""
                txtCidade.Text = ""
                SpinEdit1.Value = 0
                txtEmail.Text = ""

            Else
                ' Only the supplier form reads the name and address type from the row. The NFE
                ' callers take the name from stEndereco.razao, and cmbTipoEndereco keeps its bound
                ' default.
                Select Case VariaveisPublicas.stEndereco.form
                    Case "frmFornecedorManutencao"
                        txtRazao.Text = VariaveisPublicas.stEnderecoLinha.Item("razao")
                        cmbTipoEndereco.EditValue = VariaveisPublicas.stEnderecoLinha.Item("codtipoendereco")
                    Case "frmNFE_emissor"
                        txtRazao.Text = VariaveisPublicas.stEndereco.razao
                    Case "frmNFE_emissornovo"
                        txtRazao.Text = VariaveisPublicas.stEndereco.razao
                    Case "frmNFE_transporte"
                        txtRazao.Text = VariaveisPublicas.stEndereco.razao
                    Case "frmNFE_destino"
                        txtRazao.Text = VariaveisPublicas.stEndereco.razao
                End Select


                txtCNPJ.Text = VariaveisPublicas.stEnderecoLinha.Item("cnpj")
                txtIE.Text = VariaveisPublicas.stEnderecoLinha.Item("ie")
                txtCPF.Text = VariaveisPublicas.stEnderecoLinha.Item("cpf")
                txtRG.Text = VariaveisPublicas.stEnderecoLinha.Item("rg")


                cmbEstado.EditValue = VariaveisPublicas.stEnderecoLinha.Item("estado")

                ' The CEP is normalised inside the shared row itself, so the change stays even if
                ' the user cancels. An 8-character value such as "01310100" becomes "01310-100"
                ' (characters 1–5, a hyphen, then 6–8); other lengths are shown as stored.
                VariaveisPublicas.stEnderecoLinha.Item("cep") = Trim(VariaveisPublicas.stEnderecoLinha.Item("cep"))

                If Len(VariaveisPublicas.stEnderecoLinha.Item("cep")) = 8 Then
                    VariaveisPublicas.stEnderecoLinha.Item("cep") = Mid(VariaveisPublicas.stEnderecoLinha.Item("cep"), 1, 5) & "-" & Mid(VariaveisPublicas.stEnderecoLinha.Item("cep"), 6, 3)
                End If

                cmbTipoLogradouro.Text = VariaveisPublicas.stEnderecoLinha.Item("tipologradouro")
                txtCEP.Text = VariaveisPublicas.stEnderecoLinha.Item("cep")
                txtLogradouro.Text = VariaveisPublicas.stEnderecoLinha.Item("logradouro")
                txtNumero.Text = VariaveisPublicas.stEnderecoLinha.Item("numero")
                txtComplemento.Text = VariaveisPublicas.stEnderecoLinha.Item("complemento")
                txtBairro.Text = VariaveisPublicas.stEnderecoLinha.Item("bairro")
                txtCidade.Text = VariaveisPublicas.stEnderecoLinha.Item("cidade")
                ' Only cidadeibge is guarded against DBNull, with 0 as the fallback; a DBNull in
                ' the other columns throws and lands in the Catch.
                If IsDBNull(VariaveisPublicas.stEnderecoLinha.Item("cidadeibge")) Then
                    SpinEdit1.Value = 0
                Else
                    SpinEdit1.Value = VariaveisPublicas.stEnderecoLinha.Item("cidadeibge")
                End If

                txtEmail.Text = VariaveisPublicas.stEnderecoLinha.Item("email")
            End If


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Checks run in a fixed order and stop at the first problem, so each click shows one message
    ''' and focuses that field.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If txtRazao.Text = "" Then
            mensagem("Atenção!", "Informe o campo " & fraRazao.Text & ".")
            txtRazao.Focus()
        Else


            ' The trimmed IE is put back in the textbox, so the saved value carries no surrounding
            ' spaces.
            txtIE.Text = Trim(txtIE.Text)
            ' The IE is required when pessoa is 2. The literals "ISENTO" and "NC" are kept as
            ' typed. Any other entry is passed through conteudo_linha_caracteres_validos_string
            ' with the digit set, and an empty result is rejected like a missing IE.
            If VariaveisPublicas.stEndereco.pessoa = 2 Then
                If txtIE.Text = "" Then
                    mensagem("Atenção!", "Informe a Inscrição Estadual." & vbCrLf &
                             "Para Isentos escreva ISENTO." & vbCrLf &
                             "Para Não Contribuinte escreva NC.")
                    txtIE.Focus()
                    Exit Sub
                ElseIf txtIE.Text <> "ISENTO" And txtIE.Text <> "NC" Then
                    txtIE.Text = conteudo_linha_caracteres_validos_string(txtIE.Text, "0123456789")

                    If txtIE.Text = "" Then
                        mensagem("Atenção!", "Informe a Inscrição Estadual." & vbCrLf &
                                 "Para Isentos escreva ISENTO." & vbCrLf &
                                 "Para Não Contribuinte escreva NC.")
                        txtIE.Focus()
                        Exit Sub
                    End If
                End If

            End If


            ' Only emptiness is tested here. Complement, e-mail, CPF, CNPJ and RG are optional,
            ' and the CEP length is checked only by the lookup button.
            If txtCEP.Text = "" Then
                mensagem("Atenção!", "Informe o CEP.")
                txtCEP.Focus()
                Exit Sub
            ElseIf cmbTipoLogradouro.Text = "" Then
                mensagem("Atenção!", "Informe o Tipo de Logradouro.")
                cmbTipoLogradouro.Focus()
                Exit Sub
            ElseIf txtLogradouro.Text = "" Then
                mensagem("Atenção!", "Informe o Logradouro.")
                txtLogradouro.Focus()
                Exit Sub
            ElseIf txtNumero.Text = "" Then
                mensagem("Atenção!", "Informe o Número.")
                txtNumero.Focus()
                Exit Sub
            ElseIf txtBairro.Text = "" Then
                mensagem("Atenção!", "Informe o Bairro.")
                txtBairro.Focus()
                Exit Sub
            ElseIf txtCidade.Text = "" Then
                mensagem("Atenção!", "Informe a Cidade.")
                txtCidade.Focus()
                Exit Sub
            End If

            ' BeginEdit defers the row's change events and constraint checks until EndEdit, so the
            ' many assignments are committed as one edit.
            stEnderecoLinha.BeginEdit()

            Select Case VariaveisPublicas.stEndereco.form
                Case "frmFornecedorManutencao"
                    VariaveisPublicas.stEnderecoLinha.Item("razao") = Me.txtRazao.Text
                    VariaveisPublicas.stEnderecoLinha.Item("codtipoendereco") = cmbTipoEndereco.EditValue
                    ' For the supplier form linha1 joins type, street, number and complement with
                    ' spaces. Each part is trimmed and the whole result is trimmed, so "RUA",
                    ' "FLORES", "10" and an empty complement give "RUA FLORES 10".
                    VariaveisPublicas.stEnderecoLinha.Item("linha1") = Trim(Trim(cmbTipoLogradouro.Text) & " " & Trim(txtLogradouro.Text) & " " & Trim(txtNumero.Text) & " " & Trim(txtComplemento.Text))
                Case "frmNFE_emissor"
                    ' NFE callers store the name in razaonfe; codtipoendereco and linha1 are left
                    ' untouched for them.
                    VariaveisPublicas.stEnderecoLinha.Item("razaonfe") = Me.txtRazao.Text
                Case "frmNFE_emissornovo"
                    VariaveisPublicas.stEnderecoLinha.Item("razaonfe") = Me.txtRazao.Text
                Case "frmNFE_transporte"
                    VariaveisPublicas.stEnderecoLinha.Item("razaonfe") = Me.txtRazao.Text
                Case "frmNFE_destino"
                    VariaveisPublicas.stEnderecoLinha.Item("razaonfe") = Me.txtRazao.Text
            End Select


            ' CPF and CNPJ are written as typed, whatever colour the lost-focus check left them.
            VariaveisPublicas.stEnderecoLinha.Item("cnpj") = Me.txtCNPJ.Text
            VariaveisPublicas.stEnderecoLinha.Item("ie") = Me.txtIE.Text
            VariaveisPublicas.stEnderecoLinha.Item("cpf") = Me.txtCPF.Text
            VariaveisPublicas.stEnderecoLinha.Item("rg") = Me.txtRG.Text


            VariaveisPublicas.stEnderecoLinha.Item("estado") = cmbEstado.EditValue
            VariaveisPublicas.stEnderecoLinha.Item("tipologradouro") = cmbTipoLogradouro.Text
            VariaveisPublicas.stEnderecoLinha.Item("cep") = txtCEP.Text
            VariaveisPublicas.stEnderecoLinha.Item("logradouro") = txtLogradouro.Text
            VariaveisPublicas.stEnderecoLinha.Item("numero") = txtNumero.Text
            VariaveisPublicas.stEnderecoLinha.Item("complemento") = txtComplemento.Text
            VariaveisPublicas.stEnderecoLinha.Item("bairro") = txtBairro.Text
            VariaveisPublicas.stEnderecoLinha.Item("cidade") = txtCidade.Text
            VariaveisPublicas.stEnderecoLinha.Item("cidadeibge") = SpinEdit1.Value
            ' Only the e-mail is trimmed on save; the other fields keep their text as entered.
            VariaveisPublicas.stEnderecoLinha.Item("email") = Trim(Me.txtEmail.Text)
            stEnderecoLinha.EndEdit()

            ' The caller can use this flag to tell a confirmed edit from a cancel; this is the
            ' only place it is set.
            VariaveisPublicas.stEndereco.confirma = True
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Nothing is written back here, but the CEP formatting done during load has already changed
    ''' the row.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Len(Trim) below 8 is rejected, so a formatted "01310-100" (9 characters) passes. The result
    ''' table is cleared first so rows from an earlier lookup cannot be read.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If Len(Trim(txtCEP.Text)) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        DsFornecedor.completa_cep.Rows.Clear()
        exibir_aguardando()
        popular_tabela_cep(txtCEP.Text, 1, DsFornecedor.completa_cep)
        fechar_aguardando()

        If DsFornecedor.completa_cep.Rows.Count = 0 Then
            mensagem("Atenção", "CEP não encotrado.")
            txtCEP.Focus()
            Exit Sub
        End If

        ' Only the first result row is used. Text values are uppercased and cut by Mid to 10, 60,
        ' 40 and 40 characters, so a 70-character street keeps its first 60. The house number is
        ' left for the user, which is why focus moves there.
        With DsFornecedor.completa_cep.Rows(0)
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
            SpinEdit1.Value = .Item("cidadeibge")
        End With

        txtNumero.Focus()

    End Sub
    Private Sub txtCPF_LostFocus(sender As Object, e As EventArgs) Handles txtCPF.LostFocus
        lost_focus_cpf()
    End Sub
    Private Sub txtCNPJ_LostFocus(sender As Object, e As EventArgs) Handles txtCNPJ.LostFocus
        lost_focus_cnpj()
    End Sub
    ''' <summary>
    ''' Validation is skipped when the CPF is blank or equals the empty-mask literal. An invalid CPF
    ''' turns the field red with white text and changes the frame caption; every other case resets
    ''' both. The function always returns True.
    ''' </summary>
    Function lost_focus_cpf()
        If Trim(txtCPF.Text) <> "" And Trim(txtCPF.Text) <> ".   .   -" Then
            If Not Rotinas.Valida_CPF(txtCPF.Text) Then
                fraCPF.Text = "CPF inválido"
                txtCPF.Properties.Appearance.BackColor = Color.Red
                txtCPF.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPF.Text = "CPF"
                txtCPF.Properties.Appearance.BackColor = Color.Transparent
                txtCPF.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPF.Text = "CPF"
            txtCPF.Properties.Appearance.BackColor = Color.Transparent
            txtCPF.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function

    ''' <summary>
    ''' Same scheme as the CPF check, using the CNPJ's empty-mask literal and Rotinas.Valida_CNPJ.
    ''' </summary>
    Function lost_focus_cnpj()
        If Trim(txtCNPJ.Text) <> "" And Trim(txtCNPJ.Text) <> ".   .   /    -" Then

            If Not Rotinas.Valida_CNPJ(txtCNPJ.Text) Then
                fraCNPJ.Text = "CNPJ inválido"
                txtCNPJ.Properties.Appearance.BackColor = Color.Red
                txtCNPJ.Properties.Appearance.ForeColor = Color.White
            Else
                fraCNPJ.Text = "CNPJ"
                txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
                txtCNPJ.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCNPJ.Text = "CNPJ"
            txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
            txtCNPJ.Properties.Appearance.ForeColor = Color.Black
        End If
        Return True
    End Function
    ''' <summary>
    ''' pessoa 1 shows the individual frame and the "Nome" caption; any other value shows the
    ''' company frame with "Razão Social". The caption is reused in the empty-name message on
    ''' confirm.
    ''' </summary>
    Function posiciona_frame_pessoa() As Boolean
        If VariaveisPublicas.stEndereco.pessoa = 1 Then
            fraFisica.Visible = True
            fraJuridica.Visible = False
            fraRazao.Text = "Nome"
        Else
            fraFisica.Visible = False
            fraJuridica.Visible = True
            fraRazao.Text = "Razão Social"
        End If
        Return True
    End Function


End Class
