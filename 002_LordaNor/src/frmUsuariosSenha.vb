''' <summary>
''' Lets the logged-in user change their own password. consiste_senha checks the current password by
''' encrypting the typed text with the user's code as the second argument and comparing the result
''' to stUsuario.senha. It also requires the new password to be non-blank, at least six characters
''' long and equal to the confirmation. gravar_u asks the user to confirm, then sends a one-field
''' update of usuario.senha through the local service or the SOAP client. Only after the server
''' reports success does it update the in-memory copies and set wl_confirma. The form closes only
''' after a successful save, while cancel closes it without saving.
''' </summary>
Public Class frmUsuariosSenha

    Private Sub frmUsuariosSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Alterar Senha - " & stUsuario.descricao
        txtAtual.Text = ""
        txtNova.Text = ""
        txtConfirma.Text = ""
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_senha() Then
            Exit Sub
        End If
        If gravar_u() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Grava a nova senha do usuário logado, criptografada como o login a compara.
    ''' </summary>
    Function gravar_u() As Boolean
        If Not confirma("Salvar", "Confirma alteração da senha ?") Then
            Return False
        End If

        ' The second argument must match the one used in consiste_senha. Otherwise the next check
        ' against stUsuario.senha would fail.
        Dim wc_senhacripto As String = Senhas.criptografa(txtNova.Text, strzeron(stUsuario.codigo, 4))
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        ' Describes a single update: the usuario row whose codigo is the logged-in user's, and one
        ' String field, senha, set to the encrypted value.
        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "usuario", "codigo", stUsuario.codigo)
        tabelas_IUD_inserircampo(tbCampos, "usuario", "senha", "String", 0, Today, wc_senhacripto, 0, False)

        ' vf separates a connection failure from a failure the server reports. Any exception gives
        ' the same generic message, and ex.Message is not shown.
        Dim vf As Boolean = True
        Dim dt As New DataTable
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dt = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Else
                Dim wbc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbc = criar_obj_web(0)
                dt = wbc.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            End If
        Catch ex As Exception
            vf = False
        Finally
            fechar_aguardando()
        End Try

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If
        ' The server reports its outcome in the first row's "vf" and "mensagem" columns, so this
        ' line needs at least one row.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        ' The in-memory copies change only after the server confirms. A failed save therefore
        ' leaves the old password valid for the next check in this session.
        stUsuario.senha = wc_senhacripto
        stLogin.senha = wc_senhacripto
        wl_confirma = True
        Return True
    End Function

    Function consiste_senha() As Boolean
        ' The trimmed text is written back, so spaces around a password are ignored both in the
        ' check and in the saved value.
        txtAtual.Text = Trim(txtAtual.Text)
        txtNova.Text = Trim(txtNova.Text)
        txtConfirma.Text = Trim(txtConfirma.Text)

        If Senhas.criptografa(txtAtual.Text, strzeron(stUsuario.codigo, 4)) <> stUsuario.senha Then
            mensagem("Atenção!", GroupControl1.Text & " inválida.")
            txtAtual.Focus()
            Return False
        End If

        If txtNova.Text = "" Then
            mensagem("Atenção!", "Informe a " & GroupControl2.Text & ".")
            txtNova.Focus()
            Return False
        End If

        ' As mesmas regras da senha do usuário representante (frmRepresentanteSenha).
        If Len(txtNova.Text) < 6 Then
            mensagem("Atenção!", GroupControl2.Text & " deve tem pelo menos 6 números.")
            txtNova.Focus()
            Return False
        End If

        If txtNova.Text <> txtConfirma.Text Then
            mensagem("Atenção!", "Confirmação de senha inválida.")
            txtConfirma.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub txtNova_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNova.KeyPress
        ' The value so_numeros_dev returns decides whether the typed key is dropped.
        e.Handled = so_numeros_dev(e, txtNova)
    End Sub
    Private Sub txtConfirma_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConfirma.KeyPress
        e.Handled = so_numeros_dev(e, txtConfirma)
    End Sub

End Class
