' Edits a single employee record held as row 0 of the DataSet table func_cadastro, which every
' handler here addresses directly. For a new record, iniciar_campos fills that row with defaults
' taken from the first row of each lookup table in frmCadastroFuncionarios.dsTabelas.
' preencher_campos shows the linked seller's description. Saving pushes pending edits into the
' row, validates it with consiste_campos, asks for confirmation and sends a copy of the row either
' to WebServiceLocal or to a SOAP client. On success it writes the returned code and selected
' fields into the matching tbFuncionarios row, sets stFuncionario.confirma and disposes the form.
Partial Public Class frmFichaFuncionario
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function iniciar_campos() As Boolean
        lblVendedor.Text = ""
        ' The With block edits Rows(0), so the row added here is the one filled only when the
        ' table starts empty.
        ds.Tables("func_cadastro").Rows.Add()
        With ds.Tables("func_cadastro").Rows(0)
            .Item("nome") = ""
            ' Each lookup default is the codigo of that table's first row, so any empty lookup
            ' table makes this throw.
            .Item("cod_lojatrabalho") = frmCadastroFuncionarios.dsTabelas.Tables("loja").Rows(0).Item("codigo")
            .Item("cod_lojaregistro") = frmCadastroFuncionarios.dsTabelas.Tables("loja").Rows(0).Item("codigo")
            .Item("cod_funcao") = frmCadastroFuncionarios.dsTabelas.Tables("func_funcao").Rows(0).Item("codigo")
            ' DBNull here is what consiste_campos reads as no seller chosen.
            .Item("cod_vendedor") = DBNull.Value
            .Item("cod_horario") = frmCadastroFuncionarios.dsTabelas.Tables("func_horario").Rows(0).Item("codigo")
            .Item("cod_status") = frmCadastroFuncionarios.dsTabelas.Tables("func_status").Rows(0).Item("codigo")
            .Item("cod_tipo") = frmCadastroFuncionarios.dsTabelas.Tables("func_tipo").Rows(0).Item("codigo")
            .Item("cod_sexo") = frmCadastroFuncionarios.dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")
            .Item("cod_ecivil") = frmCadastroFuncionarios.dsTabelas.Tables("a_ecivil").Rows(0).Item("codigo")
            .Item("cod_escolaridade") = frmCadastroFuncionarios.dsTabelas.Tables("func_escolaridade").Rows(0).Item("codigo")
            .Item("salario") = 0
            .Item("nascimento") = DBNull.Value
            .Item("admissao") = DBNull.Value
            .Item("dtregistro") = DBNull.Value
            .Item("demissao") = DBNull.Value
            .Item("motivodemissao") = ""
            .Item("pensaoalimenticia") = False

            .Item("cpf") = ""
            .Item("rg_numero") = ""
            .Item("rg_data") = DBNull.Value
            .Item("carteiratrabalho") = ""
            .Item("pis") = ""
            .Item("nomepai") = ""
            .Item("nomemae") = ""
            .Item("naturalidade") = ""
            .Item("obs") = ""
            .Item("cep") = ""
            .Item("tipologradouro") = ""
            .Item("logradouro") = ""
            .Item("numero") = ""
            .Item("complemento") = ""
            .Item("bairro") = ""
            .Item("cidade") = ""
            .Item("estado") = ""
            .Item("email") = ""
            .Item("fones") = ""

            .Item("optValeTransporte") = False
            .Item("optBloqueioVM") = False
            .Item("VMlimite") = 0
            .Item("limitehoraextra") = 40

            .Item("tituloeleitor") = ""
        End With
        Return True
    End Function
    Public Function preencher_campos() As Boolean
        ' Shows the first func_vendedor row's descricao, or blank when the table has no rows.
        If ds.Tables("func_vendedor").Rows.Count <> 0 Then
            lblVendedor.Text = ds.Tables("func_vendedor").Rows(0).Item("descricao")
        Else
            lblVendedor.Text = ""
        End If

        Return True
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The shared fields are reset before the dialog so values left from an earlier pick are
        ' not applied; only a confirmed choice from frmVendedores updates the label and the row.
        stFuncionario.so_selecionar = True
        stFuncionario.codvendedor = 0
        stFuncionario.nomevendedor = ""
        stFuncionario.confirmavendedor = False
        frmVendedores.ShowDialog()
        If stFuncionario.confirmavendedor Then
            lblVendedor.Text = stFuncionario.nomevendedor
            ds.Tables("func_cadastro").Rows(0).Item("cod_vendedor") = stFuncionario.codvendedor
            ' Marks the row unchanged right after storing the chosen seller code.
            ds.Tables("func_cadastro").AcceptChanges()
        End If
    End Sub
    Private Sub cmdSalvar_Click(sender As Object, e As EventArgs) Handles cmdSalvar.Click
        ' Commits pending control edits into the bound row before it is validated and copied.
        Me.FunccadastroBindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub
        If Not confirma("Salvar", "Pode salvar o cadastro ?") Then Exit Sub

        Dim tb As New DataTable("func_cadastro")
        ' The server receives a detached copy, and that same snapshot later feeds the list row;
        ' the empty table created above is discarded.
        tb = ds.Tables("func_cadastro").Copy

        Dim erro = False
        Dim ultimocodigo As New DataTable

        ' Access type "D" goes through WebServiceLocal; any other value uses a SOAP client. In
        ' both paths an exception sets erro, and Finally always closes the waiting indicator.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                ultimocodigo = WebServiceLocal.frmFichaFuncionario_Salvar(wn_wregcliente, stFuncionario.codigo, tb)
            Catch ex As Exception
                erro = True
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client from New is replaced by the one criar_obj_web(0) returns.
                Ws = criar_obj_web(0)
                ultimocodigo = Ws.frmFichaFuncionario_Salvar(wn_wregcliente, stFuncionario.codigo, tb)
            Catch ex As Exception
                erro = True
            Finally
                fechar_aguardando()
            End Try
        End If

        If erro Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The result's first row carries a vf flag and a mensagem; when vf is false the server's
        ' message is shown and the form stays open.
        If ultimocodigo.Rows(0).Item("vf") = False Then
            erro_comum(ultimocodigo.Rows(0).Item("mensagem"))
            Exit Sub

        End If

        Dim n_lin As Integer
        ' Code 0 means a new employee, so a row is appended and its index is Count - 1, e.g. 10
        ' rows before the add gives index 10. Otherwise the index comes from wn_linhadev on
        ' GridView1.
        If stFuncionario.codigo = 0 Then
            frmCadastroFuncionarios.tbFuncionarios.Rows.Add()
            n_lin = frmCadastroFuncionarios.tbFuncionarios.Rows.Count - 1
        Else
            n_lin = wn_linhadev(frmCadastroFuncionarios.GridView1)
        End If

        With frmCadastroFuncionarios.tbFuncionarios.Rows(n_lin)
            If stFuncionario.codigo = 0 Then
                ' Only a new record takes the codigo returned by the server; existing rows keep
                ' theirs.
                .Item("codigo") = ultimocodigo.Rows(0).Item("codigo")
            End If
            ' Only these fields are copied back into the list row; the rest of the record is not
            ' reflected there.
            .Item("nome") = tb.Rows(0).Item("nome")
            .Item("cod_lojatrabalho") = tb.Rows(0).Item("cod_lojatrabalho")
            .Item("cod_lojaregistro") = tb.Rows(0).Item("cod_lojaregistro")
            .Item("cod_funcao") = tb.Rows(0).Item("cod_funcao")
            .Item("cod_tipo") = tb.Rows(0).Item("cod_tipo")
            .Item("cod_status") = tb.Rows(0).Item("cod_status")
            .Item("cod_horario") = tb.Rows(0).Item("cod_horario")
            .Item("admissao") = tb.Rows(0).Item("admissao")
            .Item("demissao") = tb.Rows(0).Item("demissao")
            .Item("carteiratrabalho") = tb.Rows(0).Item("carteiratrabalho")

        End With

        frmCadastroFuncionarios.tbFuncionarios.AcceptChanges()

        ' Tells the calling form that a save completed.
        stFuncionario.confirma = True
        Me.Dispose()
    End Sub
    Public Function consiste_campos() As Boolean
        With ds.Tables("func_cadastro").Rows(0)
            ' The trimmed name is stored back, so a name of only spaces becomes "" and fails the
            ' check below.
            .Item("nome") = Trim(.Item("nome"))
            If .Item("nome") = "" Then
                mensagem("Atenção!", "Informe o nome do funcionário.")
                TextEdit1.Focus()
                Return False
            End If


            ' The selected function's position, LookUpEdit3.ItemIndex, indexes func_funcao. If
            ' that row's vendedor flag is set, a seller is required. Otherwise any seller link is
            ' cleared from both the row and the label.
            If frmCadastroFuncionarios.dsTabelas.Tables("func_funcao").Rows(LookUpEdit3.ItemIndex).Item("vendedor") Then
                If IsDBNull(.Item("cod_vendedor")) Then
                    mensagem("Atenção!", "Escolha o vendedor relacionado para a função VENDEDOR.")
                    Return False
                End If
            Else
                .Item("cod_vendedor") = DBNull.Value
                lblVendedor.Text = ""
            End If

        End With

        Return True
    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        If confirma("Sair", "Pode sair sem salvar o cadastro ?") Then
            Me.Dispose()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Clears the cod_cc link by setting it to DBNull.
        Me.ds.Tables("func_cadastro").Rows(0).Item("cod_cc") = DBNull.Value
    End Sub
End Class
