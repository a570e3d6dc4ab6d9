' Runs a two-stage customer registration form: first a person-type choice with a CPF or CNPJ
' entry, then the remaining data fields. A zero stCliente.codigo starts a new record with only the
' document stage enabled; otherwise the selected grid row of the calling form (frmClientesCadastro
' or frmClientesPerfil, picked by stCliente.nomeform) supplies the document and every field. For a
' new record, the Advance button or Enter in either document box runs valida_enter_botao and then
' carregar_tabelas_cliente, which asks the server whether that document is already registered and
' opens the data stage only when it is not. Lookup tables and the field configuration come from
' the calling form's dsTabelas, so that form must already hold them.
Partial Public Class frmCadastroCliente
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hides every frame first so the later steps only switch on what is needed. For an existing
    ''' customer the document stage is locked and the data stage opens at once, with no server
    ''' lookup.
    ''' </summary>
    Private Sub frmCadastroCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        oculta_todos_frames()
        navSalvar.Visible = False
        If stCliente.codigo = 0 Then
            Me.fraCPFCNPJ.Enabled = True
            optPessoa.EditValue = 1 'cpf
            txtCPF.Text = ""
            txtCNPJ.Text = ""
            txtCPF.Visible = True
            txtCNPJ.Visible = False
            ' 171 is the CPF width; optPessoa_SelectedIndexChanged uses 227 when the CNPJ box is
            ' shown.
            fraDocs.Width = 171
        Else
            Dim cdfis As Integer
            Dim dtCPF As String
            Dim dtCNPJ As String
            If stCliente.nomeform = "frmClientesCadastro" Then
                ' The row index that wn_linhadev returns for the grid picks the customer row of
                ' the caller's tbClientes; inicializar_campos reads the same row later, so the
                ' selection must not change in between.
                With frmClientesCadastro.tbClientes.Rows(wn_linhadev(frmClientesCadastro.GridView1))
                    cdfis = .Item("codpessoa")
                    dtCPF = .Item("cpf")
                    dtCNPJ = .Item("cnpj")
                End With
            Else
                With frmClientesPerfil.tbClientes.Rows(wn_linhadev(frmClientesPerfil.GridView1))
                    cdfis = .Item("codpessoa")
                    dtCPF = .Item("cpf")
                    dtCNPJ = .Item("cnpj")
                End With
            End If
            ' codpessoa 1 shows the CPF box with its number; any other value shows the CNPJ box.
            optPessoa.EditValue = cdfis
            If cdfis = 1 Then
                txtCPF.Text = dtCPF
                txtCPF.Visible = True
                txtCNPJ.Visible = False
                ' Advance is hidden in both branches because an existing record needs no duplicate
                ' check.
                cmdAvancar.Visible = False
            Else
                txtCNPJ.Text = dtCNPJ
                txtCPF.Visible = False
                txtCNPJ.Visible = True
                cmdAvancar.Visible = False
            End If
            Me.fraCPFCNPJ.Enabled = False
            ' Frames must be made visible from the configuration before the values are filled in
            ' and the save button appears.
            preparar_campos_cadastro()
            inicializar_campos()
            txtNome.SelectionStart = 0
            txtNome.SelectionLength = 0
        End If

        ' The combo lists bind to the same caller tables whose first rows inicializar_campos uses
        ' as defaults for a new record.
        If stCliente.nomeform = "frmClientesCadastro" Then
            Clientesgrupo1BindingSource.DataSource = frmClientesCadastro.dsTabelas.Tables("clientes_grupo1")
            Clientesgrupo2BindingSource.DataSource = frmClientesCadastro.dsTabelas.Tables("clientes_grupo2")
            AsexoBindingSource.DataSource = frmClientesCadastro.dsTabelas.Tables("a_sexo")
            ClientesecivilBindingSource.DataSource = frmClientesCadastro.dsTabelas.Tables("clientes_ecivil")
            AestadoBindingSource.DataSource = frmClientesCadastro.dsTabelas.Tables("a_estado")
        Else
            Clientesgrupo1BindingSource.DataSource = frmClientesPerfil.dsTabelas.Tables("clientes_grupo1")
            Clientesgrupo2BindingSource.DataSource = frmClientesPerfil.dsTabelas.Tables("clientes_grupo2")
            AsexoBindingSource.DataSource = frmClientesPerfil.dsTabelas.Tables("a_sexo")
            ClientesecivilBindingSource.DataSource = frmClientesPerfil.dsTabelas.Tables("clientes_ecivil")
            AestadoBindingSource.DataSource = frmClientesPerfil.dsTabelas.Tables("a_estado")
        End If

        carrega_combo_tipo_logradouro(cmbTipoLogradouro)

    End Sub

    Private Sub optPessoa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPessoa.SelectedIndexChanged
        ' Switching type blanks the box that becomes visible, moves focus to it and resizes the
        ' document frame to fit.
        If optPessoa.EditValue = 1 Then
            txtCPF.Text = ""
            txtCPF.Visible = True
            txtCNPJ.Visible = False
            txtCPF.Focus()
            fraDocs.Width = 171
        Else
            txtCNPJ.Text = ""
            txtCPF.Visible = False
            txtCNPJ.Visible = True
            txtCNPJ.Focus()
            fraDocs.Width = 227
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to the document stage: document controls enabled, every data frame, the
    ''' date frame and the save button hidden, and the date label cleared. preparar_campos_cadastro
    ''' relies on this because it only ever sets frames visible. Always returns True.
    ''' </summary>
    Function oculta_todos_frames() As Boolean
        optPessoa.Enabled = True
        txtCPF.Enabled = True
        txtCNPJ.Enabled = True
        cmdAvancar.Enabled = True
        fraDataCadastro.Visible = False
        lblDataCadastro.Text = ""
        fraNome.Visible = False
        fraCampos1.Visible = False
        fraSexo.Visible = False
        fraEcivil.Visible = False
        fraNascimento.Visible = False
        fraDiaMes.Visible = False
        fraCampos2.Visible = False
        fraGrupo1.Visible = False
        fraGrupo2.Visible = False
        fraCampos3.Visible = False
        fraCelular.Visible = False
        fraFoneRes.Visible = False
        fraFoneCom.Visible = False
        fraEmail.Visible = False
        fraEndereco.Visible = False
        fraObservacoes.Visible = False
        navSalvar.Visible = False
        Return True
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click
        If valida_enter_botao() = False Then
            Exit Sub
        End If
        carregar_tabelas_cliente()
    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress
        ' Character 13 is Enter, so pressing it here does the same as the Advance button.
        If e.KeyChar = Convert.ToChar(13) Then
            If valida_enter_botao() = False Then
                Exit Sub
            End If
            carregar_tabelas_cliente()
        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            If valida_enter_botao() = False Then
                Exit Sub
            End If
            carregar_tabelas_cliente()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the data stage was opened. The document is taken from whichever box
    ''' matches the current person type.
    ''' </summary>
    Public Function carregar_tabelas_cliente() As Boolean
        'verificar se já exista cliente
        Dim dtdoc As String = ""
        If optPessoa.EditValue = 1 Then
            dtdoc = txtCPF.Text
        Else
            dtdoc = txtCNPJ.Text
        End If
        tbClientes.Rows.Clear()
        exibir_aguardando()
        ' Access type "D" queries through WebServiceLocal; any other value uses the SOAP client
        ' built by criar_obj_web(0). Both receive the same customer key, person type and document.
        If wc_tipoacesso = "D" Then
            tbClientes = WebServiceLocal.frmClientesCadastro_Filtrar(wn_wregcliente, CInt(optPessoa.EditValue), dtdoc)
        Else
            Dim objNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
            objNV = criar_obj_web(0)
            tbClientes = objNV.frmClientesCadastro_Filtrar(wn_wregcliente, CInt(optPessoa.EditValue), dtdoc)
        End If
        fechar_aguardando()
        ' A result that tb_Vazia rejects counts as a load failure, which is different from a valid
        ' table with zero rows.
        If tb_Vazia(tbClientes) Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If
        ' Any row returned means this document already belongs to a customer, so the form stays in
        ' the document stage.
        If tbClientes.Rows.Count <> 0 Then
            mensagem("Atenção!", "Cliente já cadastrado.")
            Return False
        End If
        preparar_campos_cadastro()
        inicializar_campos()
        ' Locking the document frame keeps the checked CPF or CNPJ from being edited after the
        ' duplicate check.
        Me.fraCPFCNPJ.Enabled = False
        txtNome.SelectionStart = 0
        txtNome.SelectionLength = 0
        Return True
    End Function

    ''' <summary>
    ''' Reads row 0 of a copy of clientes_configura, so that table needs at least one row. Each
    ''' column equal to "N" keeps its frame hidden and any other value shows it. A container frame
    ''' (fraCampos1, 2 or 3) shows when any of its members shows: for example codsexo "N" with
    ''' codecivil "S" leaves fraSexo hidden but shows fraEcivil and fraCampos1. Email, address and
    ''' notes have no container frame.
    ''' </summary>
    Public Function preparar_campos_cadastro() As Boolean
        fraNome.Visible = True
        Dim dtcliente As New DataTable
        If stCliente.nomeform = "frmClientesCadastro" Then
            dtcliente = frmClientesCadastro.dsTabelas.Tables("clientes_configura").Copy
        Else
            dtcliente = frmClientesPerfil.dsTabelas.Tables("clientes_configura").Copy
        End If
        With dtcliente.Rows(0)
            If .Item("codsexo") <> "N" Then
                fraSexo.Visible = True
                fraCampos1.Visible = True
            End If
            If .Item("codecivil") <> "N" Then
                fraEcivil.Visible = True
                fraCampos1.Visible = True
            End If
            If .Item("nascimento") <> "N" Then
                fraNascimento.Visible = True
                fraCampos1.Visible = True
            End If
            If .Item("diames") <> "N" Then
                fraDiaMes.Visible = True
                fraCampos1.Visible = True
            End If
            If .Item("codgrupo1") <> "N" Then
                fraGrupo1.Visible = True
                fraCampos2.Visible = True
            End If
            If .Item("codgrupo2") <> "N" Then
                fraGrupo2.Visible = True
                fraCampos2.Visible = True
            End If
            If .Item("fonecelular") <> "N" Then
                fraCelular.Visible = True
                fraCampos3.Visible = True
            End If
            If .Item("foneres") <> "N" Then
                fraFoneRes.Visible = True
                fraCampos3.Visible = True
            End If
            If .Item("fonecom") <> "N" Then
                fraFoneCom.Visible = True
                fraCampos3.Visible = True
            End If
            If .Item("email") <> "N" Then
                fraEmail.Visible = True
            End If
            If .Item("endereco") <> "N" Then
                fraEndereco.Visible = True
            End If
            If .Item("obs") <> "N" Then
                fraObservacoes.Visible = True
            End If
            ' The two group frames take their captions from the configuration row.
            fraGrupo1.Text = .Item("descricaogrupo1")
            fraGrupo2.Text = .Item("descricaogrupo2")
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns False and puts focus back on the box at the first failure. The box is trimmed in
    ''' place, so the trimmed text is what later gets sent to the server.
    ''' </summary>
    Public Function valida_enter_botao() As Boolean
        'VALIDA CPF OU CNPJ SE ESTAO OK
        If optPessoa.EditValue = 1 Then
            txtCPF.Text = Trim(txtCPF.Text)

            ' The empty check comes before the digit check so the user sees "inform" instead of
            ' "invalid" for a blank entry.
            If txtCPF.Text = "" Then
                mensagem("Atenção!", "Informe o CPF do cliente.")
                txtCPF.Focus()
                Return False
            End If

            If Valida_CPF(txtCPF.Text) = False Then
                mensagem("Atenção!", "CPF inválido.")
                txtCPF.Focus()
                Return False
            End If

        Else

            txtCNPJ.Text = Trim(txtCNPJ.Text)

            If txtCNPJ.Text = "" Then
                mensagem("Atenção!", "Informe o CNPJ do cliente.")
                txtCNPJ.Focus()
                Return False
            End If

            If Valida_CNPJ(txtCNPJ.Text) = False Then
                mensagem("Atenção!", "CNPJ inválido.")
                txtCNPJ.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Shows the date frame and save button, then either blanks the fields for a new record or
    ''' copies them from the caller's selected grid row. Always returns True.
    ''' </summary>
    Public Function inicializar_campos() As Boolean
        fraDataCadastro.Visible = True
        navSalvar.Visible = True
        If stCliente.codigo = 0 Then
            lblDataCadastro.Text = "NOVO CADASTRO"
            txtNome.Text = ""
            If stCliente.nomeform = "frmClientesCadastro" Then
                ' Each combo defaults to the codigo in the first row of its lookup table, so those
                ' tables must not be empty.
                cmbSexo.EditValue = frmClientesCadastro.dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")
                cmbEcivil.EditValue = frmClientesCadastro.dsTabelas.Tables("clientes_ecivil").Rows(0).Item("codigo")
                cmbGrupo1.EditValue = frmClientesCadastro.dsTabelas.Tables("clientes_grupo1").Rows(0).Item("codigo")
                cmbGrupo2.EditValue = frmClientesCadastro.dsTabelas.Tables("clientes_grupo2").Rows(0).Item("codigo")
            Else
                cmbSexo.EditValue = frmClientesPerfil.dsTabelas.Tables("a_sexo").Rows(0).Item("codigo")
                cmbEcivil.EditValue = frmClientesPerfil.dsTabelas.Tables("clientes_ecivil").Rows(0).Item("codigo")
                cmbGrupo1.EditValue = frmClientesPerfil.dsTabelas.Tables("clientes_grupo1").Rows(0).Item("codigo")
                cmbGrupo2.EditValue = frmClientesPerfil.dsTabelas.Tables("clientes_grupo2").Rows(0).Item("codigo")
            End If
            dtNascimento.EditValue = Nothing
            txtDiaMes.Text = ""
            txtFoneCel.Text = ""
            txtFoneRes.Text = ""
            txtFoneCom.Text = ""
            txtEmail.Text = ""
            txtCEP.Text = ""
            cmbTipoLogradouro.Text = ""
            txtLogradouro.Text = ""
            txtNumero.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
            txtCidade.Text = ""
            ' A new record's state defaults to "SP"; every other text field starts empty and the
            ' birth date starts empty.
            cmbEstado.EditValue = "SP"
            txtObs.Text = ""
        Else
            If stCliente.nomeform = "frmClientesCadastro" Then
                With frmClientesCadastro.tbClientes.Rows(wn_linhadev(frmClientesCadastro.GridView1))
                    ' Format "d" gives the short date pattern of the current culture.
                    lblDataCadastro.Text = Format(.Item("datacadastro"), "d")

                    txtNome.Text = .Item("nome")
                    cmbSexo.EditValue = .Item("codsexo")
                    cmbEcivil.EditValue = .Item("codecivil")
                    ' Birth date is the only column checked for DBNull; with a null value the date
                    ' editor keeps its previous value.
                    If IsDBNull(.Item("nascimento")) = False Then
                        dtNascimento.DateTime = .Item("nascimento")
                    End If

                    ' The rest of the columns are assigned directly, so each must hold a value
                    ' that converts to its control's type.
                    txtDiaMes.Text = .Item("diames")

                    cmbGrupo1.EditValue = .Item("codgrupo1")
                    cmbGrupo2.EditValue = .Item("codgrupo2")

                    txtFoneCel.Text = .Item("fonecelular")
                    txtFoneRes.Text = .Item("foneres")
                    txtFoneCom.Text = .Item("fonecom")
                    txtEmail.Text = .Item("email")

                    txtCEP.Text = .Item("cep")
                    cmbTipoLogradouro.Text = .Item("tipologradouro")
                    txtLogradouro.Text = .Item("logradouro")
                    txtNumero.Text = .Item("numero")
                    txtComplemento.Text = .Item("complemento")
                    txtBairro.Text = .Item("bairro")
                    txtCidade.Text = .Item("cidade")
                    cmbEstado.EditValue = .Item("estado")
                    txtObs.Text = .Item("obs")
                End With
            Else
                ' Same column-to-control mapping as the branch above, reading the profile form's
                ' selected row.
                With frmClientesPerfil.tbClientes.Rows(wn_linhadev(frmClientesPerfil.GridView1))
                    lblDataCadastro.Text = Format(.Item("datacadastro"), "d")

                    txtNome.Text = .Item("nome")
                    cmbSexo.EditValue = .Item("codsexo")
                    cmbEcivil.EditValue = .Item("codecivil")
                    If IsDBNull(.Item("nascimento")) = False Then
                        dtNascimento.DateTime = .Item("nascimento")
                    End If

                    txtDiaMes.Text = .Item("diames")

                    cmbGrupo1.EditValue = .Item("codgrupo1")
                    cmbGrupo2.EditValue = .Item("codgrupo2")

                    txtFoneCel.Text = .Item("fonecelular")
                    txtFoneRes.Text = .Item("foneres")
                    txtFoneCom.Text = .Item("fonecom")
                    txtEmail.Text = .Item("email")

                    txtCEP.Text = .Item("cep")
                    cmbTipoLogradouro.Text = .Item("tipologradouro")
                    txtLogradouro.Text = .Item("logradouro")
                    txtNumero.Text = .Item("numero")
                    txtComplemento.Text = .Item("complemento")
                    txtBairro.Text = .Item("bairro")
                    txtCidade.Text = .Item("cidade")
                    cmbEstado.EditValue = .Item("estado")
                    txtObs.Text = .Item("obs")
                End With
            End If

        End If

        Return True
    End Function

End Class
