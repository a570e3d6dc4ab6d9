' A form for recording a new contact entry for a client, or for editing the date and description
' of an existing one. All input and output goes through the shared stCredChamado structure. On
' load it fetches the contact types from the server and binds them to the type combo. The selected
' type's row then decides whether the contact date can be edited, which status a new entry gets,
' and whether the client's last-contact date is also updated. On a successful save the form copies
' the results back into stCredChamado, sets confirma and disposes itself.
Imports DevExpress.XtraEditors

Public Class frmChamadoIncluir

    ''' <summary>
    ''' Holds the contact-type rows, looked up by the "codigo" column to read the novadata, atualiza
    ''' and statuspadrao flags for the selected type.
    ''' </summary>
    Dim tbTipo As New DataTable

    Private Sub frmChamadoIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the types cannot be loaded, the form is disposed before any control is filled, so
        ' nothing can be saved.
        If Not carregar_dataset() Then Me.Dispose() : Exit Sub

        dtContato.DateTime = stCredChamado.datacontato
        lblCliente.Text = stCredChamado.nomecliente
        cmbTipo.EditValue = stCredChamado.tipo

        ' The type can only change on an insert, and only when tipoedit allows it; when editing an
        ' existing entry the type stays locked.
        If stCredChamado.operacao = "I" Then
            cmbTipo.Enabled = stCredChamado.tipoedit
        Else
            cmbTipo.Enabled = False
        End If

        ' The contact date is editable only when the current type's novadata flag is set.
        dtContato.Enabled = find_dataset_boolean(tbTipo, "codigo", "novadata", stCredChamado.tipo)

        txtObs.Text = stCredChamado.descricao
        ' Puts the caret at the start of the description with no text selected.
        txtObs.Select(0, 0)

    End Sub

    Function carregar_dataset() As Boolean
        tbTipo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access mode "D" calls WebServiceLocal directly; any other mode goes through the SOAP
            ' client returned by criar_obj_web(0), which replaces the instance created on the line
            ' above.
            If wc_tipoacesso = "D" Then
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "cred_tipochamado", "descricao")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbTipo = ws.carrega_cadastro_padrao(wn_wregcliente, "cred_tipochamado", "descricao")
            End If
            fechar_aguardando()

            ' An empty result is treated as a load failure, the same as an exception.
            If tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            CredtipochamadoBindingSource.DataSource = tbTipo

            Return True
        Catch ex As Exception
            ' The wait indicator is also closed here, because the exception may be raised before
            ' the close in the Try block runs.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmbTipo_EditValueChanged(sender As Object, e As EventArgs) Handles cmbTipo.EditValueChanged
        ' Re-checks whether the date is editable every time the user picks a different type.
        dtContato.Enabled = find_dataset_boolean(tbTipo, "codigo", "novadata", CInt(cmbTipo.EditValue))
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Trimming first makes a description made only of spaces count as empty.
        txtObs.Text = Trim(txtObs.Text)

        If txtObs.Text = "" Then
            mensagem("Atenção!", "Informe a descrição da ocorrência.")
            txtObs.Focus()
            Exit Sub
        End If

        If stCredChamado.operacao = "I" Then
            ' On an insert with a negative negativar, types 2 and 3 are refused. For example, with
            ' negativar = -1 and type 3, a message is shown, focus moves to the combo and nothing
            ' is saved.
            If stCredChamado.negativar < 0 Then
                If cmbTipo.EditValue = 2 Or cmbTipo.EditValue = 3 Then ' NEGATIVAMENTE
                    mensagem("Atenção!", "Para operações de NEGATIVAÇÃO, utilize opção específica.")
                    cmbTipo.Focus()
                    Exit Sub
                End If
            End If
        End If

        If Not confirma("Salvar", "Confirma ocorrência ?") Then Exit Sub

        If stCredChamado.operacao = "I" Then
            If incluir_chamado() Then Me.Dispose()
        Else
            If atualizar_chamado() Then Me.Dispose()
        End If

    End Sub

    Function incluir_chamado() As Boolean
        ' Both values come from the selected type's row in tbTipo and are sent to the server with
        ' the new entry.
        Dim wVfAtualiza As Boolean = find_dataset_boolean(tbTipo, "codigo", "atualiza", CInt(cmbTipo.EditValue))
        Dim statuspadrao As Integer = find_dataset_int(tbTipo, "codigo", "statuspadrao", CInt(cmbTipo.EditValue))

        Dim wOK As Boolean = True

        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.frmCredInserirChamado(wn_wregcliente, stCredChamado.codcli, CInt(cmbTipo.EditValue),
                                                           statuspadrao, stUsuario.codigo, dtContato.DateTime, txtObs.Text,
                                                           stCredChamado.codchamadobase, wVfAtualiza, stCredChamado.negativar)
            Catch ex As Exception
                wOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tb = ws.frmCredInserirChamado(wn_wregcliente, stCredChamado.codcli, CInt(cmbTipo.EditValue),
                                              statuspadrao, stUsuario.codigo, dtContato.DateTime, txtObs.Text,
                                              stCredChamado.codchamadobase, wVfAtualiza, stCredChamado.negativar)
            Catch ex As Exception
                wOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' Any exception from either service path ends up here, with the same generic connection
        ' message.
        If Not wOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' The first row of the reply carries the success flag vf and an error text in mensagem; on
        ' success it also carries the new entry's codigo.
        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        ' Writes the saved values back so the caller can read the new entry, including its
        ' server-assigned code and default status.
        stCredChamado.codigo = CInt(tb.Rows(0)("codigo"))
        stCredChamado.tipo = CInt(cmbTipo.EditValue)
        stCredChamado.codstatus = statuspadrao
        stCredChamado.datacontato = dtContato.DateTime
        stCredChamado.descricao = txtObs.Text
        stCredChamado.confirma = True

        Return True
    End Function

    Function atualizar_chamado() As Boolean
        Dim wVfAtualiza As Boolean = find_dataset_boolean(tbTipo, "codigo", "atualiza", CInt(cmbTipo.EditValue))

        ' tbTab lists each table and key row to update, and tbCpo lists the fields and values for
        ' each table; both are sent to the server in one request.
        Dim tbTab As New DataTable("tabelas")
        Dim tbCpo As New DataTable("campos")

        tabelas_IUD_criar(tbTab, tbCpo)
        tabelas_IUD_inserirtabela(tbTab, "update", "cred_chamado", "codigo", stCredChamado.codigo)
        tabelas_IUD_inserircampo(tbCpo, "cred_chamado", "datacontato", "Date", 0, dtContato.DateTime, "", 0, False)
        tabelas_IUD_inserircampo(tbCpo, "cred_chamado", "descricao", "String", 0, Today, txtObs.Text, 0, False)

        ' When the type's atualiza flag is set, the client's dataultimocontato is updated in the
        ' same request.
        If wVfAtualiza Then
            tabelas_IUD_inserirtabela(tbTab, "update", "clientes", "codigo", stCredChamado.codcli)
            tabelas_IUD_inserircampo(tbCpo, "clientes", "dataultimocontato", "Date", 0, Today, "DATASISTEMA", 0, False)
        End If

        Dim wOK As Boolean = True

        Dim tb As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTab, tbCpo, "", "", 0)
            Catch ex As Exception
                wOK = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tb = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTab, tbCpo, "", "", 0)
            Catch ex As Exception
                wOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If Not wOK Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If tb.Rows(0)("vf") = False Then
            erro_comum(tb.Rows(0)("mensagem"))
            Return False
        End If

        ' Only the date and description are copied back, because the type cannot change in edit
        ' mode.
        stCredChamado.datacontato = dtContato.DateTime
        stCredChamado.descricao = txtObs.Text
        stCredChamado.confirma = True
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Leaving through Cancel disposes the form without touching stCredChamado, so confirma
        ' keeps whatever value it had before.
        If confirma("Sair", "Pode sair sem salvar ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
