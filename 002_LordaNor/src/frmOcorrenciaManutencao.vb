''' <summary>
''' Lets the user add or edit one employee occurrence (type, start and end dates, description) and
''' save it to the func_ocorrencias table on the server. On load, carrega_dataset fills the type
''' list from either WebServiceLocal or a SOAP client, depending on wc_tipoacesso, and the form
''' disposes itself if the list cannot be loaded or is empty. stFuncionario.operacao "I" starts a
''' blank record; any other value copies fields from a row of
''' frmOcorrenciasFuncionario.tbOcorrencias. On confirm, the record is described as table and field
''' rows and sent to the server, and on success the same values are written into that parent row.
''' </summary>
Public Class frmOcorrenciaManutencao
    ''' <summary>
    ''' Holds the occurrence types; carrega_dataset replaces it, and the codigo of its first row is
    ''' the default type for a new record.
    ''' </summary>
    Private tbTipo As New DataTable
    Private Sub frmOcorrenciaManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Exit Sub is needed after Dispose so the rest of Load does not touch the disposed
        ' controls.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
        ' An insert preselects the type at Rows(0), so the form cannot work without at least one
        ' type.
        If tbTipo.Rows.Count = 0 Then
            mensagem("Atenção!", "Cadastre pelo menos um tipo de ocorrência.")
            Me.Dispose()
            Exit Sub
        End If
        If stFuncionario.operacao = "I" Then
            LookUpEdit2.EditValue = tbTipo.Rows(0)("codigo")
            dtInicio.DateTime = Today
            dtFinal.DateTime = Today
            MemoEdit2.Text = ""
        Else
            ' Reads the row at the index wn_linhadev gives for the parent GridView1.
            ' cmdConfirma_Click uses that index again to get the key and to write back, so the
            ' parent grid must not change while this form is open.
            With My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.Rows(wn_linhadev(My.Forms.frmOcorrenciasFuncionario.GridView1))
                LookUpEdit2.EditValue = .Item("cod_tipo")
                dtInicio.DateTime = .Item("dtinicio")
                dtFinal.DateTime = .Item("dtfinal")
                MemoEdit2.Text = .Item("descricao")
            End With
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        tbTipo.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses WebServiceLocal; any other value uses the SOAP client from
            ' criar_obj_web(0), which replaces the instance created just above.
            If wc_tipoacesso = "D" Then
                tbTipo = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "func_tipoocorrencia", "descricao")
            Else
                Dim Obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Obj = criar_obj_web(0)
                tbTipo = Obj.carrega_cadastro_padrao(wn_wregcliente, "func_tipoocorrencia", "descricao")
            End If
            ' The wait indicator is closed before the empty check so it closes on both outcomes;
            ' the Catch closes it too.
            fechar_aguardando()
            If tb_Vazia(tbTipo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            FunctipoocorrenciaBindingSource.DataSource = tbTipo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Trimming into the control means the trimmed text is both sent and copied back to the
        ' parent row.
        MemoEdit2.Text = Trim(MemoEdit2.Text)
        Dim ni_chave As Integer
        ' Key 0 means insert; edit takes the existing chave from the parent row.
        If stFuncionario.operacao = "I" Then
            ni_chave = 0
        Else
            ni_chave = My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.Rows(wn_linhadev(My.Forms.frmOcorrenciasFuncionario.GridView1)).Item("chave")
        End If
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' Each field row carries its value only in the slot that matches its type name; the other
        ' slots get placeholders (0, Today, "", 0.0F).
        tabelas_IUD_criar(tbTabelas, tbCampos)
        If ni_chave = 0 Then
            tabelas_IUD_inserirtabela(tbTabelas, "insert", "func_ocorrencias", "", 0)
        Else
            tabelas_IUD_inserirtabela(tbTabelas, "update", "func_ocorrencias", "chave", ni_chave)
        End If
        tabelas_IUD_inserircampo(tbCampos, "func_ocorrencias", "codfunc", "Int", stFuncionario.codigo, Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_ocorrencias", "cod_tipo", "Int", CInt(LookUpEdit2.EditValue), Today, "", 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_ocorrencias", "dtinicio", "Date", 0, dtInicio.DateTime, "", 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_ocorrencias", "dtfinal", "Date", 0, dtFinal.DateTime, "", 0.0F, False)
        tabelas_IUD_inserircampo(tbCampos, "func_ocorrencias", "descricao", "String", 0, Today, MemoEdit2.Text, 0.0F, False)
        Dim vf As Boolean = True
        Dim tbResposta As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ' An insert passes table, key column and 0; an update passes "VOLTARCHAVE" with
                ' the existing key. On insert, the reply's codigo becomes the new chave.
                If ni_chave = 0 Then
                    tbResposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "func_ocorrencias", "chave", 0)
                Else
                    tbResposta = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "VOLTARCHAVE", "", ni_chave)
                End If
            Catch ex As Exception
                ' A failed call only clears vf; the message is shown after Finally has closed the
                ' wait indicator.
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Obj As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Obj = criar_obj_web(0)
                If ni_chave = 0 Then
                    tbResposta = Obj.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "func_ocorrencias", "chave", 0)
                Else
                    tbResposta = Obj.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "VOLTARCHAVE", "", ni_chave)
                End If
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' A rejection from the server shows its message and leaves the form open, so the user can
        ' correct the data and confirm again.
        If tbResposta.Rows(0).Item("vf") = False Then
            erro_comum(tbResposta.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        Dim nl As Integer
        ' An insert appends a blank row and fills the last index; an edit rewrites the row at the
        ' same index Load read.
        If stFuncionario.operacao = "I" Then
            My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.Rows.Add()
            nl = My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.Rows.Count - 1
        Else
            nl = wn_linhadev(My.Forms.frmOcorrenciasFuncionario.GridView1)
        End If
        With My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.Rows(nl)
            If stFuncionario.operacao = "I" Then .Item("chave") = tbResposta.Rows(0).Item("codigo")
            .Item("codfunc") = stFuncionario.codigo
            .Item("cod_tipo") = LookUpEdit2.EditValue
            .Item("dtinicio") = dtInicio.DateTime
            .Item("dtfinal") = dtFinal.DateTime
            .Item("descricao") = MemoEdit2.Text
            ' Copies the lookup's display text so the parent grid shows the type name without a
            ' reload.
            .Item("descricao_tipo") = LookUpEdit2.Text
        End With
        ' Marks the parent rows as unchanged because the server already holds the data.
        My.Forms.frmOcorrenciasFuncionario.tbOcorrencias.AcceptChanges()
        Me.Dispose()
    End Sub


    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Declining the prompt keeps the form and its unsaved edits.
        If confirma("Sair", "Pode sair sem salvar ?") = False Then Exit Sub
        Me.Dispose()
    End Sub
End Class
