' Changes the password of the representative user selected in the representatives grid. Load keeps
' that row's code; confirming validates both fields, then gravar_u sends the new password to the
' server and, on success, writes its encrypted form into the grid row. Both steps read whichever
' row is selected at the time, so the selection must not move while the form is open.
Imports DevExpress.XtraEditors
Public Class frmRepresentanteSenha

    ''' <summary>
    ''' Code of the edited user; sent to the server and passed to strzeron when encrypting.
    ''' </summary>
    Private wn_codigo As Integer

    Private Sub frmRepresentanteSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim row As DataRow = frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1))
        wn_codigo = CInt(row.Item("codigo"))

        txtNova.Text = ""
        txtConfirma.Text = ""
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Validation runs before the save prompt, and the form closes only when saving succeeds.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If Not consiste_senha() Then
            Exit Sub
        End If
        If gravar_u() Then
            Me.Dispose()
        End If
    End Sub

    Function gravar_u() As Boolean
        If Not confirma("Salvar", "Confirma alteração da senha do usuário representante ?") Then
            Return False
        End If

        txtNova.Text = Trim(txtNova.Text)

        Dim vf As Boolean = True
        Dim dt As New DataTable
        ' Access type "D" calls the local service object, and any other value uses a SOAP client;
        ' a failure in either path sets vf to False.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.frmUsuarioRepresentanteSenha_Gravar_U(wn_wregcliente, txtNova.Text, wn_codigo)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim wbc As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wbc = criar_obj_web(0)
                dt = wbc.frmUsuarioRepresentanteSenha_Gravar_U(wn_wregcliente, txtNova.Text, wn_codigo)

            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try

        End If

        If Not vf Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A refusal from the server comes back as vf False in the first row; its mensagem is shown
        ' and the grid keeps the old password.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Return False
        End If

        ' The grid keeps the same encrypted form, built by criptografa from the trimmed text and
        ' strzeron(wn_codigo, 4).
        Dim senhareal As String = criptografa(txtNova.Text, strzeron(wn_codigo, 4))

        wl_confirma = True

        Dim row As DataRow = frmRepresentantes.tbusuario.Rows(wn_linhadev(frmRepresentantes.GridView1))
        row.Item("senha") = senhareal
        ' AcceptChanges leaves the edited row marked unchanged rather than pending.
        frmRepresentantes.tbusuario.AcceptChanges()

        Return True
    End Function

#Region "TECLANDO ENTER"
    Function consiste_senha() As Boolean
        txtNova.Text = Trim(txtNova.Text)
        txtConfirma.Text = Trim(txtConfirma.Text)

        If txtNova.Text = "" Then
            mensagem("Atenção!", "Informe a " & GroupControl2.Text & ".")
            txtNova.Focus()
            Return False
        End If

        If txtConfirma.Text = "" Then
            mensagem("Atenção!", GroupControl3.Text & ".")
            txtConfirma.Focus()
            Return False
        End If

        ' Length is checked after trimming: "12345" fails and "123456" passes.
        If Len(txtNova.Text) < 6 Then
            mensagem("Atenção!", GroupControl2.Text & " deve tem pelo menos 6 números.")
            txtNova.Focus()
            Return False
        End If

        If txtNova.Text <> txtConfirma.Text Then
            mensagem("Atenção!", "Confirmação de senha inválida.")
            Return False
        End If

        Return True
    End Function

    Private Sub txtNova_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNova.KeyPress
        ' so_numeros_dev's result becomes Handled, so a True result drops the key.
        e.Handled = so_numeros_dev(e, txtNova)
    End Sub
    Private Sub txtConfirma_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtConfirma.KeyPress
        e.Handled = so_numeros_dev(e, txtConfirma)
    End Sub
#End Region

End Class
