' Asks the user for a CPF or CNPJ, checks it, and looks up the matching client code, leaving the
' outcome in the shared stCliente state. The form opens in the CPF mode, and the radio group
' switches between the CPF and CNPJ panels. Pressing Enter in either box, or clicking the button,
' runs busca_cliente. That method calls consiste_campos first, then builds the query description
' tables and sends them to a local or web-service query. The form disposes itself only when
' busca_cliente returns True.
Imports DevExpress.XtraEditors

Public Class frmCPFClienteCrediario

    Private Sub frmCPFClienteCrediario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = stCliente.tituloconfirmacpfcnpj 'acertar para tela padrão (Pessoa Física)

        RadioGroup1.EditValue = 1
        fraCPF.Visible = True '(Pessoa Física)
        fraCNPJ.Visible = False '(Pessoa Física)

        ' When stCliente.exibirpessoa is False, the user cannot leave the CPF mode set above.
        RadioGroup1.Enabled = stCliente.exibirpessoa
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.EditValue = 1 Then ' Pessoa Física
            fraCPF.Visible = True
            fraCNPJ.Visible = False
            txtCPF.Focus()
        Else
            fraCPF.Visible = False
            fraCNPJ.Visible = True
            txtCNPJ.Focus()
        End If
    End Sub

    Private Sub txtCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress
        ' Enter is character 13. A failed validation or lookup returns False, so the form stays
        ' open for correction.
        If e.KeyChar = Convert.ToChar(13) Then
            If busca_cliente() Then
                Dispose()
            End If
        End If
    End Sub

    Private Sub txtCNPJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCNPJ.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            If busca_cliente() Then
                Dispose()
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If busca_cliente() Then
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the query ran, whether or not a client was found. On True,
    ''' stCliente.codigo holds either the found code or 0.
    ''' </summary>
    Public Function busca_cliente() As Boolean
        If Not consiste_campos() Then Return False

        Dim dtb_Consulta As New DataTable
        Dim cpfcnpjcliente As String = ""

        Select Case RadioGroup1.EditValue
            Case 1 'Pessoa Física
                cpfcnpjcliente = txtCPF.Text
            Case 2 'Pessoa Jurídica
                cpfcnpjcliente = txtCNPJ.Text
        End Select

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim wheres As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' The six descriptor tables must be created here before the insert calls below add the
        ' table, the field and the filter.
        tabelas_SELECT_criar(tabelas, campos, join, wheres, order, group)
        'tabelas/campos
        tabelas_SELECT_inserirtabela(tabelas, "clientes", "clientes", 0)
        tabelas_SELECT_inserircampos(campos, "clientes", "codigo")
        'where (incluso específico para cada tabela)
        Select Case RadioGroup1.EditValue
            Case 1 'Pessoa Física
                ' Equality filter on the cpf column, using the text already trimmed by
                ' consiste_campos.
                tabelas_SELECT_inserirwhere(wheres, "clientes", "cpf", "String", 0, Today, cpfcnpjcliente, 0.0F, False, "=")
            Case 2 'Pessoa Jurídica
                tabelas_SELECT_inserirwhere(wheres, "clientes", "cnpj", "String", 0, Today, cpfcnpjcliente, 0.0F, False, "=")
        End Select


        Try
            exibir_aguardando()
            ' Picks the query route from wc_tipoacesso. Both routes receive the same descriptor
            ' tables and wn_wregcliente.
            If wc_tipoacesso = "D" Then
                dtb_Consulta = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order, group)
            Else
                Dim servico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                servico = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                dtb_Consulta = servico.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, wheres, join, order, group)
            End If
            ' The Catch block closes the wait indicator too, so it is closed on both the normal
            ' and the exception path.
            fechar_aguardando()

            ' A result flagged by tb_Vazia counts as a failed check. This is handled apart from
            ' the zero-row case below, which means "not registered".
            If tb_Vazia(dtb_Consulta) Then
                erro_comum("Não foi possível verificar se o CPF/CNPJ está cadastrado.")
                Return False
            End If

            ' No match: code 0 marks a new client. The person type and the typed document are
            ' stored, and the other document field is cleared.
            If dtb_Consulta.Rows.Count = 0 Then
                stCliente.codigo = 0
                stCliente.codpessoa = Me.RadioGroup1.EditValue
                Select Case RadioGroup1.EditValue
                    Case 1 'Pessoa Física
                        stCliente.cpf = Me.txtCPF.Text
                        stCliente.cnpj = ""
                    Case 2 'Pessoa Jurídica
                        stCliente.cpf = ""
                        stCliente.cnpj = Me.txtCNPJ.Text
                End Select
            Else
                ' Match: only the code from the first row is stored. The cpf, cnpj and codpessoa
                ' fields of stCliente are left as they were.
                stCliente.codigo = dtb_Consulta.Rows(0)("codigo")
            End If

            ' Set on both the found and not-found paths, after the query has answered.
            stCliente.confirmacpfcnpj = True
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function consiste_campos() As Boolean
        ' The trimmed text is written back into the boxes, so busca_cliente queries the trimmed
        ' value.
        Me.txtCPF.Text = Trim(Me.txtCPF.Text)
        Me.txtCNPJ.Text = Trim(Me.txtCNPJ.Text)

        Select Case RadioGroup1.EditValue
            Case 1 'Pessoa Física

                If Me.txtCPF.Text = "" Then
                    mensagem("Atenção!", "Informe o CPF.")
                    Me.txtCPF.Focus()
                    Return False
                End If

                ' This literal is rejected explicitly, before Valida_CPF is consulted.
                If Me.txtCPF.Text = "000.000.000-00" Then
                    mensagem("Atenção!", "CPF inválido.")
                    Me.txtCPF.Focus()
                    Return False
                End If

                If Not Valida_CPF(Me.txtCPF.Text) Then
                    mensagem("Atenção!", "CPF inválido.")
                    Me.txtCPF.Focus()
                    Return False
                End If

            Case 2 'Pessoa Jurídica

                If Me.txtCNPJ.Text = "" Then
                    mensagem("Atenção!", "Informe o CNPJ.")
                    Me.txtCNPJ.Focus()
                    Return False
                End If

                If Not Valida_CNPJ(Me.txtCNPJ.Text) Then
                    mensagem("Atenção!", "CNPJ inválido.")
                    Me.txtCNPJ.Focus()
                    Return False
                End If

        End Select

        ' Also reached when EditValue is neither 1 nor 2, since neither case then runs.
        Return True
    End Function

End Class
