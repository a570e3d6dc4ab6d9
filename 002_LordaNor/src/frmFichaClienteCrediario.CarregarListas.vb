' Loads and edits a customer's credit record on this form. carregar_dataset queues one select
' request per table, fetches them all in a single call, either locally or through the SOAP
' service, and binds the returned tables to the form's binding sources. If no customer row comes
' back, a default row is built. Otherwise the status labels and address texts are drawn from the
' data. The address, phone, e-mail and income buttons share one pattern: put a row in a shared
' variable, set the matching operacao/confirma structure, open a modal editor, and add the row to
' its table only when the editor leaves confirma True.
Imports LordaNor.RotinasWeb

Partial Public Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carregar_dataset() As Boolean
        ' Each call below adds one request row: the name of the returned table, the source table,
        ' the column list, an optional filter column and value, and an ordering column. Lookup
        ' tables pass an empty filter with 0, while the customer's own tables filter by codigo or
        ' codcli equal to stCliente.codigo.
        Dim wdt_just As New dsApoio.TabelasSelectDataTable

        inserir_pedido_select(wdt_just, "clientes", "clientes", "*", "codigo", stCliente.codigo, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "a_sexo", "a_sexo", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "a_estado", "a_estado", "*", "", 0, "", 0, "sigla", "", "")
        inserir_pedido_select(wdt_just, "a_endereco", "a_endereco", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "a_fone", "a_fone", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_ecivil", "clientes_ecivil", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_escolaridade", "clientes_escolaridade", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_nacionalidade", "clientes_nacionalidade", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_tiporesidencia", "clientes_tiporesidencia", "*", "", 0, "", 0, "codigo", "", "")
        ' An empty endereco column is selected ahead of the real columns so the table has a field
        ' that monta_visual_endereco can fill with the formatted address text for the grid.
        inserir_pedido_select(wdt_just, "clientes_enderecos", "clientes_enderecos", "cast('' as varchar) as endereco,*", "codcli", stCliente.codigo, "", 0, "chave", "", "")
        inserir_pedido_select(wdt_just, "clientes_fones", "clientes_fones", "*", "codcli", stCliente.codigo, "", 0, "chave", "", "")
        inserir_pedido_select(wdt_just, "clientes_internet", "clientes_internet", "*", "codcli", stCliente.codigo, "", 0, "chave", "", "")
        inserir_pedido_select(wdt_just, "clientes_renda", "clientes_renda", "*", "codcli", stCliente.codigo, "", 0, "chave", "", "")
        inserir_pedido_select(wdt_just, "clientes_tiporenda", "clientes_tiporenda", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_tipocomprovarenda", "clientes_tipocomprovarenda", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "clientes_tipotrabalho", "clientes_tipotrabalho", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "cred_parametros", "cred_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "cb_parametros", "cb_parametros", "*", "", 0, "", 0, "codigo", "", "")
        inserir_pedido_select(wdt_just, "cb_retornosms", "cb_retornosms", "*", "", 0, "", 0, "codigo", "", "")

        ' Tables are cleared before the fetch, so if the call below throws, dsTabelas is left with
        ' no tables rather than with stale data.
        dsTabelas.Tables.Clear()

        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0). Both paths receive the same request table
            ' and return a whole DataSet.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.carrega_lista_tabelas(wn_wregcliente, wdt_just)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsTabelas = ws.carrega_lista_tabelas(wn_wregcliente, wdt_just)
            End If

            fechar_aguardando()

            ' A DataSet with no tables means the server returned nothing usable, so the load fails
            ' before any table is read by name.
            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Zero rows means no customer matched stCliente.codigo, so a blank record is created
            ' in place. inicializa_cliente_novo relies on the table being empty at this point.
            If dsTabelas.Tables("clientes").Rows.Count = 0 Then
                inicializa_cliente_novo()
            Else
                ' A customer flagged for LGPD deletion is refused before any binding happens, so
                ' the form never shows or edits that record.
                If dsTabelas.Tables("clientes").Rows(0)("exclusaoLGPD") = True Then
                    erro_comum("Cliente solicitou exclusão de acordo com a LGPD. Cadastro não pode ser utilizado.")
                    Return False
                End If
                ' Passing -1 rebuilds the display text of every loaded address row and refreshes
                ' the negativado and status labels from row 0.
                monta_visual_endereco(-1)
            End If

            ' Binding happens only after row 0 of clientes is known to exist, whether it was
            ' loaded or just created.
            ClientesBindingSource.DataSource = dsTabelas.Tables("clientes")
            AsexoBindingSource.DataSource = dsTabelas.Tables("a_sexo")
            AestadoBindingSource.DataSource = dsTabelas.Tables("a_estado")
            AenderecoBindingSource.DataSource = dsTabelas.Tables("a_endereco")
            AfoneBindingSource.DataSource = dsTabelas.Tables("a_fone")
            ClientesecivilBindingSource.DataSource = dsTabelas.Tables("clientes_ecivil")
            ClientesescolaridadeBindingSource.DataSource = dsTabelas.Tables("clientes_escolaridade")
            ClientesnacionalidadeBindingSource.DataSource = dsTabelas.Tables("clientes_nacionalidade")
            ClientestiporesidenciaBindingSource.DataSource = dsTabelas.Tables("clientes_tiporesidencia")
            ClientesenderecosBindingSource.DataSource = dsTabelas.Tables("clientes_enderecos")
            ClientesfonesBindingSource.DataSource = dsTabelas.Tables("clientes_fones")
            ClientesinternetBindingSource.DataSource = dsTabelas.Tables("clientes_internet")
            ClientestiporendaBindingSource.DataSource = dsTabelas.Tables("clientes_tiporenda")
            ClientestipocomprovarendaBindingSource.DataSource = dsTabelas.Tables("clientes_tipocomprovarenda")
            ClientestipotrabalhoBindingSource.DataSource = dsTabelas.Tables("clientes_tipotrabalho")
            ClientesrendaBindingSource.DataSource = dsTabelas.Tables("clientes_renda")

            Return True
        Catch ex As Exception
            ' The wait indicator opened before the fetch is closed here too, so it does not stay
            ' on screen when the call or a later step throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prepares a new customer. The labels get the same look that monta_visual_endereco gives to
    ''' negativado 0 and status 1. The row added below becomes index 0 only because the table was
    ''' empty, and the identity fields are copied from stCliente.
    ''' </summary>
    Public Function inicializa_cliente_novo() As Boolean
        lblNegativado.Text = "NÃO"
        lblNegativado.ForeColor = Color.Green
        lblNegativado.BackColor = Color.Transparent
        lblBloqueio.Text = "LIBERADO"
        lblBloqueio.ForeColor = Color.Green
        lblBloqueio.BackColor = Color.Transparent

        ' Rows.Add() with no values appends a row whose columns take their defaults. The With
        ' block then sets every field the form edits.
        dsTabelas.Tables("clientes").Rows.Add()

        With dsTabelas.Tables("clientes").Rows(0)
            .Item("codigo") = 0
            .Item("nome") = ""
            .Item("codpessoa") = stCliente.codpessoa
            .Item("cpf") = stCliente.cpf
            .Item("cnpj") = stCliente.cnpj
            ' Lookup codes default to 1, and cod_statuscrediario 1 matches the LIBERADO label set
            ' above.
            .Item("codsexo") = 1
            .Item("codecivil") = 1
            .item("cep") = ""
            .item("tipologradouro") = ""
            .item("logradouro") = ""
            .item("numero") = ""
            .item("complemento") = ""
            .item("bairro") = ""
            .item("cidade") = ""
            .item("estado") = ""
            .item("fonecelular") = ""
            .item("foneres") = ""
            .item("fonecom") = ""
            .item("email") = ""
            .item("obs") = ""
            .item("rg_numero") = ""
            .item("rg_orgao") = ""
            .item("cpt") = ""
            .item("cptserie") = ""
            .item("nomeconjuge") = ""
            .item("cpfconjuge") = ""
            .item("nomepai") = ""
            .item("nomemae") = ""
            .item("cod_statuscrediario") = 1
            .item("cod_nacionalidade") = 1
            .item("naturalcidade") = ""
            .item("naturalestado") = ""
            .item("cod_escolaridade") = 1
            .item("cod_tiporesidencia") = 1
            .item("temporesidencia") = ""
            .item("valoraluguel") = 0
            .item("fantasia") = ""
            .item("contato") = ""
            .item("qtdfilhos") = 0
            .item("obscrediario") = ""
            .item("foneamigo") = ""
            .item("nomeamigo") = ""
            .item("contatocom") = ""
            ' A new customer starts with an unvalidated cellphone, which is the case
            ' SimpleButton15 warns about before saving.
            .item("dtcelvalidacao") = DBNull.Value 'inc 31/05
            .item("celvalidado") = False 'inc 31/05
        End With

        Return True
    End Function

    ''' <summary>
    ''' Refreshes the negativado and credit-status labels from row 0 of clientes and writes the
    ''' formatted address into the endereco column. wn_linha = -1 means all address rows, and any
    ''' other value is the single row index to rebuild.
    ''' </summary>
    Public Function monta_visual_endereco(ByVal wn_linha As Integer) As Boolean
        Dim n As Integer
        Dim ws_endereco As String
        Dim wn_inicio As Integer
        Dim wn_final As Integer

        '09/01/2023
        Select Case dsTabelas.Tables("clientes").Rows(0)("negativado")
            ' negativado 0 shows a green NÃO and 1 shows a white SIM on dark red. Any other value
            ' leaves the label as it was.
            Case 0
                lblNegativado.Text = "NÃO"
                lblNegativado.ForeColor = Color.Green
                lblNegativado.BackColor = Color.Transparent
            Case 1
                lblNegativado.Text = "SIM"
                lblNegativado.ForeColor = Color.White
                lblNegativado.BackColor = Color.FromArgb(192, 0, 0)
        End Select

        ' Status 1 is LIBERADO in green, 2 is BLOQUEIO in white on dark red, and 3 is CONSULTAR on
        ' gold. Other codes leave the label unchanged.
        Select Case dsTabelas.Tables("clientes").Rows(0)("cod_statuscrediario")
            Case 1
                lblBloqueio.Text = "LIBERADO"
                lblBloqueio.ForeColor = Color.Green
                lblBloqueio.BackColor = Color.Transparent
            Case 2
                lblBloqueio.Text = "BLOQUEIO"
                lblBloqueio.ForeColor = Color.White
                lblBloqueio.BackColor = Color.FromArgb(192, 0, 0)
            Case 3
                lblBloqueio.Text = "CONSULTAR"
                lblBloqueio.ForeColor = Color.Black
                lblBloqueio.BackColor = Color.Gold
        End Select
        '09/01/2023

        ws_endereco = ""

        If wn_linha = -1 Then
            wn_inicio = 0
            ' With no address rows, wn_final is -1 and the loop body never runs.
            wn_final = dsTabelas.Tables("clientes_enderecos").Rows.Count - 1
        Else
            wn_inicio = wn_linha
            wn_final = wn_linha
        End If

        For n = wn_inicio To wn_final
            ws_endereco = ""
            With dsTabelas.Tables("clientes_enderecos").Rows(n)
                ' Example: RUA / FLORES / 10 with complemento APTO 2 becomes "RUA FLORES, 10 -
                ' APTO 2", then a line break, then "CENTRO - CIDADE - 01000000". CStr throws on
                ' DBNull, so each of these columns must hold a value.
                ws_endereco = Trim(CStr(.Item("tipologradouro"))) & " " & Trim(CStr(.Item("logradouro"))) & ", " & Trim(CStr(.Item("numero")))
                If Trim(CStr(.Item("complemento"))) <> "" Then
                    ws_endereco = ws_endereco & " - " & Trim(CStr(.Item("complemento")))
                End If
                ws_endereco = ws_endereco & vbCrLf
                ws_endereco = ws_endereco & Trim(CStr(.Item("bairro"))) & " - " & Trim(CStr(.Item("cidade"))) & " - " & Trim(CStr(.Item("cep")))
                .item("endereco") = ws_endereco
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Fills the address fields from a CEP lookup. Fewer than 8 characters after trimming is
    ''' rejected before any lookup is made.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If Len(Trim(txtCEP.Text)) < 8 Then
            mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If
        ' The result table is cleared first, so Rows(0) below can only be a result of this lookup.
        DsCrediario.completa_cep.Rows.Clear()

        popular_tabela_cep(txtCEP.Text, 1, DsCrediario.completa_cep)
        If DsCrediario.completa_cep.Count = 0 Then
            mensagem("Atenção", "CEP não encontrado.")
            txtCEP.Focus()
            Exit Sub
        End If

        With DsCrediario.completa_cep.Rows(0)
            ' Each value is uppercased and cut with Mid to the field's length: 10, 60, 40 and 40
            ' characters. The state is set through EditValue so the combo selects the matching
            ' entry.
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
        End With

        ' Focus moves to the number field, which the CEP lookup does not fill.
        txtNumero.Focus()

    End Sub

    Private Sub txtCPFConjuge_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFConjuge.LostFocus
        lost_focus_cpf()
    End Sub
    ''' <summary>
    ''' Colors the spouse CPF field. Text that is empty or is only the bare mask ".   .   -" counts
    ''' as no entry and resets the look, and anything else is judged by Valida_CPF. The function
    ''' returns True whatever the outcome.
    ''' </summary>
    Public Function lost_focus_cpf()
        If Trim(txtCPFConjuge.Text) <> "" And Trim(txtCPFConjuge.Text) <> ".   .   -" Then
            If Valida_CPF(txtCPFConjuge.Text) = False Then
                fraCPFConjuge.Text = "CPF inválido"
                txtCPFConjuge.Properties.Appearance.BackColor = Color.Red
                txtCPFConjuge.Properties.Appearance.ForeColor = Color.White
            Else
                fraCPFConjuge.Text = "CPF Cônjuge"
                txtCPFConjuge.Properties.Appearance.BackColor = Color.Transparent
                txtCPFConjuge.Properties.Appearance.ForeColor = Color.Black
            End If
        Else
            fraCPFConjuge.Text = "CPF Cônjuge"
            txtCPFConjuge.Properties.Appearance.BackColor = Color.Transparent
            txtCPFConjuge.Properties.Appearance.ForeColor = Color.Black
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds an address. The new row stays detached while the dialog fills it through
    ''' stEnderecoLinha. Operation "I", confirma False and a default state of SP are set before the
    ''' dialog opens, and the person code comes from row 0 of clientes.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        stEndereco.estado = "SP"

        stEnderecoLinha = dsTabelas.Tables("clientes_enderecos").NewRow

        stEndereco.pessoa = dsTabelas.Tables("clientes").Rows(0)("codpessoa")

        frmCrediarioEndereco.ShowDialog()
        If stEndereco.confirma = True Then
            ' The row joins the table only when the dialog confirmed. Only its index, the last
            ' one, is then formatted.
            dsTabelas.Tables("clientes_enderecos").Rows.Add(stEnderecoLinha)
            monta_visual_endereco(dsTabelas.Tables("clientes_enderecos").Rows.Count - 1)
        End If
    End Sub

    ''' <summary>
    ''' Edits the address at the grid's current row. The table row itself is handed to the dialog,
    ''' so changes land in place, and the display text is rebuilt only when the dialog confirmed.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        If linha_valida(GridView4) = False Then Exit Sub

        stEndereco.operacao = "A"
        stEndereco.confirma = False

        stEnderecoLinha = dsTabelas.Tables("clientes_enderecos").Rows(wn_linhadev(GridView4))

        frmCrediarioEndereco.ShowDialog()
        If stEndereco.confirma = True Then
            monta_visual_endereco(wn_linhadev(GridView4))
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim resp As String

        If linha_valida(GridView4) = False Then Exit Sub

        ' The already formatted endereco text is shown in the confirmation message, so the user
        ' sees the full address being removed.
        resp = Trim(dsTabelas.Tables("clientes_enderecos").Rows(wn_linhadev(GridView4))("endereco"))
        If confirma("Excluir", "Pode excluir endereço " & resp & " ?") = False Then Exit Sub

        ' Delete followed at once by AcceptChanges removes the row from the table outright, so no
        ' row in Deleted state remains in clientes_enderecos.
        dsTabelas.Tables("clientes_enderecos").Rows(wn_linhadev(GridView4)).Delete()
        dsTabelas.Tables("clientes_enderecos").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Adds a phone using the same detached-row pattern as addresses. mostrartipo True is set for
    ''' the phone dialog.
    ''' </summary>
    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        stFone.operacao = "I"
        stFone.confirma = False
        stFone.mostrartipo = True

        stFoneLinha = dsTabelas.Tables("clientes_fones").NewRow

        frmCrediarioFone.ShowDialog()
        If stFone.confirma = True Then
            dsTabelas.Tables("clientes_fones").Rows.Add(stFoneLinha)
        End If

    End Sub

    ''' <summary>
    ''' Edits the selected phone row in place. No follow-up depends on confirma, because phones have
    ''' no derived display column.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        If linha_valida(GridView1) = False Then Exit Sub

        stFone.operacao = "A"
        stFone.confirma = False
        stFone.mostrartipo = True

        stFoneLinha = dsTabelas.Tables("clientes_fones").Rows(wn_linhadev(GridView1))

        frmCrediarioFone.ShowDialog()

    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim resp As String

        If linha_valida(GridView1) = False Then Exit Sub

        ' The fone column is shown in the confirmation message, and the row is then removed
        ' outright as with addresses.
        resp = Trim(dsTabelas.Tables("clientes_fones").Rows(wn_linhadev(GridView1))("fone"))
        If confirma("Excluir", "Pode excluir telefone " & resp & " ?") = False Then Exit Sub

        dsTabelas.Tables("clientes_fones").Rows(wn_linhadev(GridView1)).Delete()
        dsTabelas.Tables("clientes_fones").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Adds an e-mail entry through the shared stInternetLinha row. The row is appended only when
    ''' the dialog confirmed.
    ''' </summary>
    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        stInternet.operacao = "I"
        stInternet.confirma = False
        stInternet.mostrartipo = True

        stInternetLinha = dsTabelas.Tables("clientes_internet").NewRow

        frmCrediarioInternet.ShowDialog()
        If stInternet.confirma = True Then
            dsTabelas.Tables("clientes_internet").Rows.Add(stInternetLinha)
        End If

    End Sub

    ''' <summary>
    ''' Edits the selected e-mail row in place through the dialog. Nothing is rebuilt afterwards.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        If linha_valida(GridView5) = False Then Exit Sub

        stInternet.operacao = "A"
        stInternet.confirma = False
        stInternet.mostrartipo = True

        stInternetLinha = dsTabelas.Tables("clientes_internet").Rows(wn_linhadev(GridView5))

        frmCrediarioInternet.ShowDialog()

    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Dim resp As String

        If linha_valida(GridView5) = False Then Exit Sub

        ' The internet column identifies the entry in the message. Delete plus AcceptChanges then
        ' drops it from the table.
        resp = Trim(dsTabelas.Tables("clientes_internet").Rows(wn_linhadev(GridView5))("internet"))
        If confirma("Excluir", "Pode excluir e-mail " & resp & " ?") = False Then Exit Sub

        dsTabelas.Tables("clientes_internet").Rows(wn_linhadev(GridView5)).Delete()
        dsTabelas.Tables("clientes_internet").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Adds an income row with the same insert-then-confirm pattern.
    ''' </summary>
    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        stRenda.operacao = "I"
        stRenda.confirma = False

        stRendaLinha = dsTabelas.Tables("clientes_renda").NewRow

        frmCrediarioRenda.ShowDialog()
        If stRenda.confirma = True Then
            dsTabelas.Tables("clientes_renda").Rows.Add(stRendaLinha)
        End If

    End Sub

    ''' <summary>
    ''' Edits the selected income row in place through the dialog.
    ''' </summary>
    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        If linha_valida(GridView2) = False Then Exit Sub

        stRenda.operacao = "A"
        stRenda.confirma = False

        stRendaLinha = dsTabelas.Tables("clientes_renda").Rows(wn_linhadev(GridView2))

        frmCrediarioRenda.ShowDialog()

    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        Dim ws_vl_renda As String

        If linha_valida(GridView2) = False Then Exit Sub

        ' Format with "n2" gives two decimals with group separators in the current culture, for
        ' example 1500 shows as 1.500,00 under a Brazilian culture.
        ws_vl_renda = Format(dsTabelas.Tables("clientes_renda").Rows(wn_linhadev(GridView2))("valor"), "n2")
        If confirma("Excluir", "Pode excluir renda de R$ " & ws_vl_renda & " ?") = False Then Exit Sub

        dsTabelas.Tables("clientes_renda").Rows(wn_linhadev(GridView2)).Delete()
        dsTabelas.Tables("clientes_renda").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Saves with mode 1. The form is disposed only when saving succeeds, so a failed save keeps
    ''' the data on screen.
    ''' </summary>
    Private Sub navSalvar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        If salvar_cadastro(1) = True Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Asks the user to confirm saving without cellphone validation, then saves with mode 2 instead
    ''' of 1. The form closes only on success.
    ''' </summary>
    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        If confirma("Validaão Celular", "Caso não for feita a validação do celular do cliente, não será possível fazer Contrato de Crediário." & vbNewLine & "Deseja salvar mesmo assim ?") = False Then Exit Sub
        If salvar_cadastro(2) = True Then
            Me.Dispose()
        End If
    End Sub

End Class
