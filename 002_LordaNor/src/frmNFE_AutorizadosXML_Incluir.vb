''' <summary>
''' Collects a CPF or a CNPJ and saves it as a new row in the nfe_autorizados table. The person-type
''' option decides the document: value 2 shows the CNPJ frame, and any other value shows the CPF
''' frame. When a document box loses focus, it is checked and recoloured, but the user can still
''' move on. Confirm validates the selected document again. It then builds transaction and field
''' tables through the Rotinas helpers and sends them to the server, using either the local service
''' or the SOAP client, depending on the access type. A successful save sets the shared confirmation
''' flag and disposes the form.
''' </summary>
Public Class frmNFE_AutorizadosXML_Incluir

    Private Sub frmNFE_AutorizadosXML_Incluir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Option 2 is the default, so the form opens in CNPJ mode. The frames are set here
        ' directly as well as in the change handler.
        optPessoa.EditValue = 2
        fraCPF.Visible = False
        fraCNPJ.Visible = True
    End Sub
    Private Sub optPessoa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPessoa.SelectedIndexChanged
        If optPessoa.EditValue = 2 Then
            fraCPF.Visible = False
            fraCNPJ.Visible = True
        Else
            fraCPF.Visible = True
            fraCNPJ.Visible = False
        End If
    End Sub
    Private Sub txtCPF_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCPF.LostFocus
        lost_focus_cpf()
    End Sub
    Private Sub txtCNPJ_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCNPJ.LostFocus
        lost_focus_cnpj()
    End Sub
    Public Function lost_focus_cpf()
        ' A box holding only the mask punctuation, with no digits typed, is treated as empty. It
        ' gets the neutral caption and colours instead of being flagged.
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
        ' The result is always True and the LostFocus handlers ignore it. This check only gives
        ' visual feedback and never stops the user from leaving the field.
        Return True
    End Function
    Public Function lost_focus_cnpj()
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

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Validation runs again here because the LostFocus check only colours the box and does not
        ' stop a save.
        If Not consiste_cpfcnpj() Then Exit Sub
        Dim tb_transacao As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Call Rotinas.tabelas_IUD_criar(tb_transacao, tb_campos)
        ' Registers a single insert on nfe_autorizados. The fields added next use the same table
        ' name, so they belong to this insert.
        Call Rotinas.tabelas_IUD_inserirtabela(tb_transacao, "insert", "nfe_autorizados", "", 0)
        ' cod_pessoa stores the option value itself, so 2 is saved for a CNPJ entry.
        Call Rotinas.tabelas_IUD_inserircampo(tb_campos, "nfe_autorizados", "cod_pessoa", "Int", CInt(optPessoa.EditValue), Today, "", 0, True)
        ' Both columns are always sent. Only the selected document carries text, and the other
        ' column gets an empty string.
        If optPessoa.EditValue = 2 Then
            Call Rotinas.tabelas_IUD_inserircampo(tb_campos, "nfe_autorizados", "cpf", "String", 0, Today, "", 0, True)
            Call Rotinas.tabelas_IUD_inserircampo(tb_campos, "nfe_autorizados", "cnpj", "String", 0, Today, txtCNPJ.Text, 0, True)
        Else
            Call Rotinas.tabelas_IUD_inserircampo(tb_campos, "nfe_autorizados", "cpf", "String", 0, Today, txtCPF.Text, 0, True)
            Call Rotinas.tabelas_IUD_inserircampo(tb_campos, "nfe_autorizados", "cnpj", "String", 0, Today, "", 0, True)
        End If
        Dim wl_resposta As Boolean = True
        Dim wt_dadosX As New DataTable
        ' Access type "D" calls WebServiceLocal in process. Any other type goes through a SOAP
        ' client from criar_obj_web(0). Both paths pass the same arguments.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                wt_dadosX = WebServiceLocal.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb_transacao, tb_campos, "", "", 0)
            Catch ex As Exception
                ' Any exception is reported below as a failure to reach the server, whatever its
                ' real cause.
                wl_resposta = False
            Finally
                ' Finally closes the waiting indicator on both success and failure.
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim servicews As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servicews = Rotinas.criar_obj_web(0)
                wt_dadosX = servicews.atualizar_tabelas_padrao(VariaveisPublicas.wn_wregcliente, tb_transacao, tb_campos, "", "", 0)
            Catch ex As Exception
                wl_resposta = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If Not wl_resposta Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' Row 0 of the reply carries the vf flag and the mensagem text. When vf is False, the
        ' server's message is shown and the form stays open.
        If wt_dadosX.Rows(0)("vf") = False Then
            Rotinas.erro_comum(wt_dadosX.Rows(0)("mensagem"))
            Exit Sub
        End If
        ' wl_confirma tells the caller that the insert went through. Cancel never sets this flag.
        VariaveisPublicas.wl_confirma = True
        Me.Dispose()
    End Sub
    Public Function consiste_cpfcnpj() As Boolean
        ' This uses the same option test as the load and change handlers, so the validated
        ' document always matches the visible frame.
        If optPessoa.EditValue = 2 Then
            If Not Rotinas.Valida_CNPJ(txtCNPJ.Text) Then
                Rotinas.mensagem("Atenção!", "CNPJ inválido.")
                Return False
            End If
        Else
            If Not Rotinas.Valida_CPF(txtCPF.Text) Then
                Rotinas.mensagem("Atenção!", "CPF inválido.")
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
