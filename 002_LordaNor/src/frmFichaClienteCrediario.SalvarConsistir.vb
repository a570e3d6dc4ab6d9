' Checks and saves a credit customer record held in the form's dsTabelas dataset, then copies the
' saved values into the grid of the form that opened it. salvar_cadastro commits pending binding
' edits and runs consiste_campos. When the caller is frmClientesCrediario, it also runs
' consiste_validacao_cliente at the level read from cred_parametros, plus a cellphone check for
' button type 1. It then picks a store code and sends the whole dataset to a save service, either
' WebServiceLocal when wc_tipoacesso is "D" or a SOAP client otherwise. The first row of the
' returned table carries a success flag and a message. Each failed check shows a message and
' returns False at once.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.Office.History
Imports DevExpress.Utils.Filtering.Internal

Partial Public Class frmFichaClienteCrediario
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only after the service reports success. wn_tipobotao matters only when it
    ''' equals 1, which adds consiste_validacao_celular; any other value skips that check.
    ''' </summary>
    Function salvar_cadastro(ByVal wn_tipobotao As Integer) As Boolean

        ' EndEdit pushes values still held in the bound editors into the dataset rows, so
        ' validation and the service see what the user last typed; without it a value in the
        ' focused editor could be left out.
        ClientesBindingSource.EndEdit()
        ClientesenderecosBindingSource.EndEdit()
        ClientesfonesBindingSource.EndEdit()
        ClientesinternetBindingSource.EndEdit()
        ClientesrendaBindingSource.EndEdit()


        ' consiste_campos runs for every caller, and it also changes the data: it trims the name
        ' and fills diames before anything is sent.
        If consiste_campos() = False Then
            Return False
        End If

        ' VERIFICA SE OS CAMPOS OBRIGATÓRIOS FORAM PREENCHIDOS
        If VariaveisPublicas.wc_nomeform = "frmClientesCrediario" Then
            ' The analysis level comes from row 0 of cred_parametros and is one of the values
            ' listed in consiste_validacao_cliente; these stricter checks apply only when the
            ' caller is frmClientesCrediario.
            If consiste_validacao_cliente(CInt(dsTabelas.Tables("cred_parametros").Rows(0)("tipoanalisecliente"))) = False Then
                Return False
            End If
            If wn_tipobotao = 1 Then
                If consiste_validacao_celular() = False Then
                    Return False
                End If
            End If
        End If

        ' For callers other than frmClientesCrediario this stays at the Integer default of 0, and
        ' 0 is what is sent to the service.
        Dim wn_codigoloja As Integer
        If VariaveisPublicas.wc_nomeform = "frmClientesCrediario" Then
            ' If the user's store code is DBNull or 0, the code of the first row of
            ' frmClientesCrediario's loja table is used instead; for example, cod_loja 0 takes
            ' loja row 0's codigo.
            If IsDBNull(VariaveisPublicas.stUsuario.cod_loja) Then
                wn_codigoloja = frmClientesCrediario.dsTabelas.Tables("loja").Rows(0)("codigo")
            Else
                If VariaveisPublicas.stUsuario.cod_loja = 0 Then
                    wn_codigoloja = frmClientesCrediario.dsTabelas.Tables("loja").Rows(0)("codigo")
                Else
                    wn_codigoloja = VariaveisPublicas.stUsuario.cod_loja
                End If
            End If
        End If

        ' wl_local becomes False on any exception raised by the service call, not only network
        ' errors, and every such case ends in the same "could not connect" message.
        Dim wl_local As Boolean = True
        Dim wtb_Dados As DataTable = New DataTable
        ' "D" routes the save through WebServiceLocal; any other access type goes through the SOAP
        ' client below with the same four arguments.
        If wc_tipoacesso = "D" Then
            Try
                ' fechar_aguardando sits in Finally so the waiting indicator closes whether the
                ' call succeeds or throws.
                exibir_aguardando()
                wtb_Dados = WebServiceLocal.frmClientesCrediario_SalvarCadastro(VariaveisPublicas.wn_wregcliente, wn_codigoloja, VariaveisPublicas.stUsuario.codigo, dsTabelas)
            Catch ex As Exception
                wl_local = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wobj_ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient

                ' The call is made on the client returned by Rotinas.criar_obj_web(0), which
                ' replaces the instance created just above.
                wobj_ws = Rotinas.criar_obj_web(0)

                wtb_Dados = wobj_ws.frmClientesCrediario_SalvarCadastro(VariaveisPublicas.wn_wregcliente, wn_codigoloja, VariaveisPublicas.stUsuario.codigo, dsTabelas)
            Catch ex As Exception
                wl_local = False
            Finally
                fechar_aguardando()
            End Try
        End If
        If wl_local = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' Row 0 of the result holds the outcome: vf is the success flag and mensagem the text
            ' shown through erro_comum when vf is False.
            If wtb_Dados.Rows(0)("vf") = False Then
                Rotinas.erro_comum(wtb_Dados.Rows(0)("mensagem"))
                Return False
            Else
                ' After a successful save, the name is copied into the focused row of the calling
                ' sacola grid, found with Rotinas.wn_linhadev. AcceptChanges then marks that row
                ' unchanged so the copy is not treated as a pending edit.
                If wc_nomeform = "frmSacolaCliente" Then
                    frmSacolaCliente.tbSacolas.Rows(Rotinas.wn_linhadev(frmSacolaCliente.GridView1))("nome") = dsTabelas.Tables("clientes").Rows(0)("nome")
                    frmSacolaCliente.tbSacolas.Rows(Rotinas.wn_linhadev(frmSacolaCliente.GridView1)).AcceptChanges()
                End If

                ' The cash grid row receives both the name and the cellphone, the two columns it
                ' shows from the customer.
                If wc_nomeform = "frmCB_Administrar" Then
                    frmCB_Administrar.tbCash.Rows(Rotinas.wn_linhadev(frmCB_Administrar.GridView1))("nome") = dsTabelas.Tables("clientes").Rows(0)("nome")
                    frmCB_Administrar.tbCash.Rows(Rotinas.wn_linhadev(frmCB_Administrar.GridView1))("fonecelular") = dsTabelas.Tables("clientes").Rows(0)("fonecelular")
                    frmCB_Administrar.tbCash.Rows(Rotinas.wn_linhadev(frmCB_Administrar.GridView1)).AcceptChanges()
                End If

                ' A stCliente.codigo of 0 means a new customer, so a blank row is appended and
                ' filled. Otherwise the focused grid row is updated, but only if
                ' Rotinas.linha_valida accepts it. If not, wn_linha stays -1 and no grid row is
                ' touched.
                If wc_nomeform = "frmClientesCrediario" Then
                    Dim wn_linha As Integer = -1
                    If stCliente.codigo = 0 Then
                        frmClientesCrediario.tbClientes.Rows.Add()
                        wn_linha = frmClientesCrediario.tbClientes.Rows.Count - 1
                    Else
                        If Rotinas.linha_valida(frmClientesCrediario.GridView1) Then
                            wn_linha = Rotinas.wn_linhadev(frmClientesCrediario.GridView1)
                        End If
                    End If

                    If wn_linha <> -1 Then
                        With frmClientesCrediario.tbClientes.Rows(wn_linha)
                            If stCliente.codigo = 0 Then
                                ' Only new rows take codigo from the service result, because
                                ' existing rows already carry their code.
                                .Item("codigo") = wtb_Dados.Rows(0)("codigo")
                            End If
                            .Item("nome") = dsTabelas.Tables("clientes").Rows(0)("nome")
                            .Item("codpessoa") = dsTabelas.Tables("clientes").Rows(0)("codpessoa")
                            .Item("cpf") = dsTabelas.Tables("clientes").Rows(0)("cpf")
                            .Item("cnpj") = dsTabelas.Tables("clientes").Rows(0)("cnpj")
                            .Item("codsexo") = dsTabelas.Tables("clientes").Rows(0)("codsexo")
                            .Item("codecivil") = dsTabelas.Tables("clientes").Rows(0)("codecivil")
                            .Item("nascimento") = dsTabelas.Tables("clientes").Rows(0)("nascimento")
                            .Item("diames") = dsTabelas.Tables("clientes").Rows(0)("diames")
                            .Item("cep") = dsTabelas.Tables("clientes").Rows(0)("cep")
                            .Item("tipologradouro") = dsTabelas.Tables("clientes").Rows(0)("tipologradouro")
                            .Item("logradouro") = dsTabelas.Tables("clientes").Rows(0)("logradouro")
                            .Item("numero") = dsTabelas.Tables("clientes").Rows(0)("numero")
                            .Item("complemento") = dsTabelas.Tables("clientes").Rows(0)("complemento")
                            .Item("bairro") = dsTabelas.Tables("clientes").Rows(0)("bairro")
                            .Item("cidade") = dsTabelas.Tables("clientes").Rows(0)("cidade")
                            .Item("estado") = dsTabelas.Tables("clientes").Rows(0)("estado")
                            .Item("fonecelular") = dsTabelas.Tables("clientes").Rows(0)("fonecelular")
                            .Item("foneres") = dsTabelas.Tables("clientes").Rows(0)("foneres")
                            .Item("fonecom") = dsTabelas.Tables("clientes").Rows(0)("fonecom")
                            .Item("email") = dsTabelas.Tables("clientes").Rows(0)("email")
                            .Item("obs") = dsTabelas.Tables("clientes").Rows(0)("obs")
                            ' datacadastro is set to today on every save, while datacadastroincial
                            ' below is set only when the customer is new.
                            .Item("datacadastro") = Today
                            .Item("celvalidado") = dsTabelas.Tables("clientes").Rows(0)("celvalidado")
                            .Item("dtcelvalidacao") = dsTabelas.Tables("clientes").Rows(0)("dtcelvalidacao")
                            ' New rows get local defaults: a store taken from the user or from
                            ' loja row 0, status 1, the first row of each customer group table,
                            ' and exclusaoLGPD False.
                            If stCliente.codigo = 0 Then
                                .Item("datacadastroincial") = Today
                                If VariaveisPublicas.stUsuario.cod_loja <> 0 Then
                                    .Item("cod_lojacadastro") = VariaveisPublicas.stUsuario.cod_loja
                                Else
                                    .Item("cod_lojacadastro") = frmClientesCrediario.dsTabelas.Tables("loja").Rows(0)("codigo")
                                End If
                                .Item("cod_statuscrediario") = 1
                                .Item("codgrupo1") = frmClientesCrediario.dsTabelas.Tables("clientes_grupo1").Rows(0)("codigo")
                                .Item("codgrupo2") = frmClientesCrediario.dsTabelas.Tables("clientes_grupo2").Rows(0)("codigo")
                                .Item("exclusaoLGPD") = False
                            End If
                            ' AcceptChanges leaves the grid row unchanged after the copy, so the
                            ' list does not treat the saved customer as an unsaved edit.
                            .AcceptChanges()
                        End With
                    End If
                End If

                ' True is returned even when no grid row was found to update; the save itself has
                ' already succeeded.
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' Works on row 0 of clientes. Returns False at the first failed rule, after showing a message
    ''' and focusing the related editor.
    ''' </summary>
    Function consiste_campos() As Boolean

        ' The trimmed name is written back, so a name made only of spaces fails the empty test and
        ' the saved name has no surrounding blanks.
        dsTabelas.Tables("clientes").Rows(0)("nome") = Trim(dsTabelas.Tables("clientes").Rows(0)("nome"))
        If dsTabelas.Tables("clientes").Rows(0)("nome") = "" Then
            Rotinas.mensagem("Atenção!", "Informe o nome do cliente.")
            txtNome.Focus()
            Return False
        End If

        ' codpessoa 1 is the individual-person case (see the "pessoa fisica" marker below); only
        ' it derives diames and checks the spouse CPF.
        If dsTabelas.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            With dsTabelas.Tables("clientes").Rows(0)
                If IsDate(.Item("nascimento")) Then
                    ' diames joins the day and month of nascimento with a slash, each passed to
                    ' Rotinas.strzeron with width 2. It is left as it was when nascimento is not a
                    ' date.
                    .Item("diames") = Rotinas.strzeron(.Item("nascimento").Day, 2) & "/" & Rotinas.strzeron(.Item("nascimento").Month, 2)
                End If
                ' AcceptChanges resets the whole clientes row to Unchanged, so edits made before
                ' this point, not just diames, stop showing as modified in the row state.
                .AcceptChanges()
            End With

            ' An empty field and the literal ".   .   -" are both treated as no spouse CPF given;
            ' anything else must pass Valida_CPF.
            If Trim(txtCPFConjuge.Text) <> "" And Trim(txtCPFConjuge.Text) <> ".   .   -" Then
                If Valida_CPF(txtCPFConjuge.Text) = False Then
                    Rotinas.mensagem("Atenção!", "CPF do Cônjuge inválido.")
                    txtCPFConjuge.Focus()
                    Return False
                End If
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Level 1 runs every check below; level 2 runs a smaller set and only for new customers. Any
    ''' value other than 0, 1 or 2 reaches the final Return True without checks.
    ''' </summary>
    Function consiste_validacao_cliente(ByVal wn_tipo As Integer) As Boolean

        ' 0 - Não analisar dados cadastrais
        ' 1 - Analisar dados cadastrais quando gerar o pedido 
        ' 2 - Só analisar dados cadastrais do cliente novo

        ' não analisar
        If wn_tipo = 0 Then
            Return True
        End If

        ' Checks run in a fixed order and stop at the first failure, so the user is guided field
        ' by field in the order of the tests.
        Select Case wn_tipo
            Case 1
                With dsTabelas.Tables("clientes").Rows(0)
                    If .Item("codpessoa") = 1 Then

                        If Trim(.Item("rg_numero")) = "" Then
                            Rotinas.mensagem("Atenção!", "Informe o RG do cliente.")
                            TextEdit4.Focus()
                            Return False
                        End If

                        ' The DBNull test comes first so the IsDate test below only handles
                        ' non-null values that are not valid dates.
                        If IsDBNull(.Item("nascimento")) Then
                            Rotinas.mensagem("Atenção!", "Informe a Data de Nascimento do cliente.")
                            DateEdit2.Focus()
                            Return False
                        End If
                        If IsDate(.Item("nascimento")) = False Then
                            Rotinas.mensagem("Atenção!", "Informe a Data de Nascimento do cliente.")
                            DateEdit2.Focus()
                            Return False
                        End If

                        ' For sexo and estado civil, the code 1 counts as not informed and is
                        ' rejected.
                        If .Item("codsexo") = 1 Then
                            Rotinas.mensagem("Atenção!", "Informe o Sexo do cliente.")
                            LookUpEdit8.Focus()
                            Return False
                        End If

                        If .Item("codecivil") = 1 Then
                            Rotinas.mensagem("Atenção!", "Informe o Estado Civil do cliente.")
                            LookUpEdit6.Focus()
                            Return False
                        End If

                        If Trim(.Item("naturalcidade")) = "" Then
                            Rotinas.mensagem("Atenção!", "Informe a Naturalidade do cliente.")
                            TextEdit12.Focus()
                            Return False
                        End If

                        ' A residence type of 1 is rejected as not informed; type 3 (rented) also
                        ' needs a non-zero rent value.
                        If .Item("cod_tiporesidencia") = 1 Then
                            Rotinas.mensagem("Atenção!", "Informe o Tipo de Residência do cliente.")
                            LookUpEdit3.Focus()
                            Return False
                        End If

                        If Trim(.Item("temporesidencia")) = "" Then
                            Rotinas.mensagem("Atenção!", "Informe o Tempo de Residência do cliente.")
                            TextEdit14.Focus()
                            Return False
                        End If
                        If .Item("cod_tiporesidencia") = 3 Then '  Alugado
                            If .Item("valoraluguel") = 0 Then
                                Rotinas.mensagem("Atenção!", "Informe o Valor do Aluguel do cliente.")
                                CalcEdit1.Focus()
                                Return False
                            End If
                        End If

                        If Trim(.Item("nomemae")) = "" Then
                            Rotinas.mensagem("Atenção!", "Informe o Nome da Mãe do cliente.")
                            TextEdit7.Focus()
                            Return False
                        End If
                    End If ' fim pessoa fisica

                    ' The address and contact checks from here on apply to both individual and
                    ' non-individual customers.
                    If Trim(.Item("cep")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o CEP do endereço.")
                        txtCEP.Focus()
                        Return False
                    End If

                    If Trim(.Item("tipologradouro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Tipo de Logradouro do endereço.")
                        cmbTipoLogradouro.Focus()
                        Return False
                    End If

                    If Trim(.Item("logradouro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Logradouro do endereço.")
                        txtLogradouro.Focus()
                        Return False
                    End If

                    If Trim(.Item("numero")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do endereço.")
                        txtNumero.Focus()
                        Return False
                    End If

                    If Trim(.Item("bairro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Bairro do endereço.")
                        txtBairro.Focus()
                        Return False
                    End If

                    If Trim(.Item("cidade")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe a Cidade do endereço.")
                        txtCidade.Focus()
                        Return False
                    End If

                    If Trim(.Item("estado")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Esatdo do endereço.")
                        cmbEstado.Focus()
                        Return False
                    End If

                    If Trim(.Item("fonecelular")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do celular do cliente.")
                        txtFoneCel.Focus()
                        Return False
                    End If

                    If Trim(.Item("foneamigo")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do celular de um Parente/Amigo.")
                        txtFoneAmigo.Focus()
                        Return False
                    End If

                    If Trim(.Item("nomeamigo")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o nome de um Parente/Amigo.")
                        txtContatoAmigo.Focus()
                        Return False
                    End If

                    If Trim(.Item("fonecom")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do telefone comercial.")
                        txtFoneCom.Focus()
                        Return False
                    End If

                    If Trim(.Item("contatocom")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o nome do contato comercial.")
                        txtContatoComercial.Focus()
                        Return False
                    End If

                    If Trim(.Item("email")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o E-mail do cliente.")
                        txtEmail.Focus()
                        Return False
                    End If

                    ' Requires at least one row in clientes_enderecos with codtipoendereco 2. No
                    ' editor is focused on failure, since the data lives in a separate table.
                    Dim wl_TemEndComercial As Boolean = False
                    For i = 0 To dsTabelas.Tables("clientes_enderecos").Rows.Count - 1
                        With dsTabelas.Tables("clientes_enderecos").Rows(i)
                            If .Item("codtipoendereco") = 2 Then
                                wl_TemEndComercial = True
                                Exit For
                            End If
                        End With
                    Next

                    If wl_TemEndComercial = False Then
                        Rotinas.mensagem("Atenção!", "Cadastre o Endereço Comercial do cliente")
                        Return False
                    End If
                End With

                ' The duplicate check runs only after all field checks pass. It receives the
                ' cellphone editor's text rather than the row value, together with the current
                ' customer code.
                If verificacao_celular_duplicado(txtFoneCel.Text, VariaveisPublicas.stCliente.codigo) = True Then
                    Rotinas.mensagem("Atenção!", "Celular já foi cadastrado para outro cliente.")
                    Return False
                End If
                Return True


            ' Existing customers (codigo not 0) pass at once. New ones are checked only for RG,
            ' birth date, sex, marital status, address and cellphone. The naturalness, residence,
            ' mother, friend, commercial, e-mail, business-address and duplicate-cellphone checks
            ' of level 1 are not run.
            Case 2 '-- SOMENTE CLIENTE NOVO
                If stCliente.codigo <> 0 Then
                    Return True
                End If

                With dsTabelas.Tables("clientes").Rows(0)
                    If .Item("codpessoa") = 1 Then

                        If Trim(.Item("rg_numero")) = "" Then
                            Rotinas.mensagem("Atenção!", "Informe o RG do cliente.")
                            TextEdit4.Focus()
                            Return False
                        End If

                        If IsDBNull(.Item("nascimento")) Then
                            Rotinas.mensagem("Atenção!", "Informe a Data de Nascimento do cliente.")
                            DateEdit2.Focus()
                            Return False
                        End If
                        If IsDate(.Item("nascimento")) = False Then
                            Rotinas.mensagem("Atenção!", "Informe a Data de Nascimento do cliente.")
                            DateEdit2.Focus()
                            Return False
                        End If

                        If .Item("codsexo") = 1 Then
                            Rotinas.mensagem("Atenção!", "Informe o Sexo do cliente.")
                            LookUpEdit8.Focus()
                            Return False
                        End If

                        If .Item("codecivil") = 1 Then
                            Rotinas.mensagem("Atenção!", "Informe o Estado Civil do cliente.")
                            LookUpEdit6.Focus()
                            Return False
                        End If
                    End If

                    If Trim(.Item("cep")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o CEP do endereço.")
                        txtCEP.Focus()
                        Return False
                    End If

                    If Trim(.Item("tipologradouro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Tipo de Logradouro do endereço.")
                        cmbTipoLogradouro.Focus()
                        Return False
                    End If

                    If Trim(.Item("logradouro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Logradouro do endereço.")
                        txtLogradouro.Focus()
                        Return False
                    End If

                    If Trim(.Item("numero")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do endereço.")
                        txtNumero.Focus()
                        Return False
                    End If

                    If Trim(.Item("bairro")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Bairro do endereço.")
                        txtBairro.Focus()
                        Return False
                    End If

                    If Trim(.Item("cidade")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe a Cidade do endereço.")
                        txtCidade.Focus()
                        Return False
                    End If

                    If Trim(.Item("estado")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Esatdo do endereço.")
                        cmbEstado.Focus()
                        Return False
                    End If

                    If Trim(.Item("fonecelular")) = "" Then
                        Rotinas.mensagem("Atenção!", "Informe o Número do celular do cliente.")
                        txtFoneCel.Focus()
                        Return False
                    End If

                End With

                Return True
        End Select

        ' Reached for level values outside 0, 1 and 2, which are accepted without any check.
        Return True
    End Function

End Class
