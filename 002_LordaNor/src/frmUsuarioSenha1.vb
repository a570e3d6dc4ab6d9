''' <summary>
''' Runs the login dialog: it checks user, password and this computer's disk serial, then fills the
''' shared login state. confirmar trims the input and calls validar_acesso, which gets the user
''' record from the service and checks the password and serial locally. A computer with no
''' registered serial is sent to frmControleLicenca and validated once more. The form closes only
''' when validation returns an empty string.
''' </summary>
Public Class frmUsuarioSenha1

    ' Resposta de validar_acesso quando este computador ainda não está em computadores.
    Public Const wc_computador_sem_licenca As String = "Computador não habilitado para a Retaguarda."

    Private Sub frmUsuarioSenha1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cancelling leaves stLogin.confirma False, because only a successful validar_acesso sets
        ' it True.
        stLogin.confirma = False
        txtUsuario.Text = ""
        txtSenha.Text = ""
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        confirmar()
    End Sub

    Private Sub txtSenha_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSenha.KeyDown
        If e.KeyCode = Keys.Enter Then confirmar()
    End Sub

    Sub confirmar()
        ' The trimmed text is written back, so the retry uses the same values. An empty password
        ' is allowed through to validation.
        txtUsuario.Text = Trim(txtUsuario.Text)
        txtSenha.Text = Trim(txtSenha.Text)
        If txtUsuario.Text = "" Then
            mensagem("Atenção!", "Informe o Usuário.")
            txtUsuario.Focus()
            Exit Sub
        End If

        exibir_aguardando()
        Dim wc_resposta As String = validar_acesso(txtUsuario.Text, txtSenha.Text)
        fechar_aguardando()

        ' Computador sem licença: só segue se a habilitação da Retaguarda for confirmada.
        If wc_resposta = wc_computador_sem_licenca Then
            mensagem("Atenção!", wc_resposta)
            ' The retry happens only when frmControleLicenca sets wl_confirma to True. If the
            ' second answer is still the no-licence text, the generic refusal branch below shows
            ' it.
            wl_confirma = False
            frmControleLicenca.ShowDialog()
            If Not wl_confirma Then Exit Sub
            wc_resposta = validar_acesso(txtUsuario.Text, txtSenha.Text)
        End If

        ' Any non-empty answer is a refusal reason. The form stays open with the password cleared.
        If wc_resposta <> "" Then
            mensagem("Atenção!", wc_resposta)
            txtSenha.Text = ""
            txtSenha.Focus()
            Exit Sub
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Valida usuário, senha e este computador. Devolve "" e preenche stUsuario, stLogin e
    ''' frmInicial.dsAcesso quando o acesso é liberado; senão devolve o motivo.
    ''' </summary>
    Function validar_acesso(ByVal wc_usuario As String, ByVal wc_senha As String) As String
        Dim dsRetorno As DataSet
        ' Only the machine name goes to the service. The disk serial is compared locally against
        ' seriemaquina.
        Dim wc_maquina As String = SystemInformation.ComputerName
        Dim wc_serie As String = serial_hd()

        Try
            If wc_tipoacesso = "D" Then
                dsRetorno = WebServiceLocal.frmPrincipal_validar_usuario_acesso(wn_wregcliente, wc_usuario, wc_maquina)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsRetorno = ws.frmPrincipal_validar_usuario_acesso(wn_wregcliente, wc_usuario, wc_maquina)
            End If
        Catch ex As Exception
            ' A failed call becomes a refusal message, so dsRetorno is read only after a reply
            ' arrives.
            Return "Não foi possível conectar Servidor."
        End Try

        With dsRetorno.Tables("retorno").Rows(0)
            ' Checks run in a fixed order and return the first failing reason: service flag,
            ' unknown user, inactive user, password, missing serial, then serial mismatch or not
            ' authorized.
            If .Item("vf") = False Then Return CStr(.Item("mensagem"))
            If .Item("codigo") = 0 Then Return "Usuário não cadastrado."
            If .Item("ativo") = False Then Return "Usuário inativo."
            ' A senha é gravada criptografada com o código do usuário (strzeron(codigo, 4)).
            If CStr(.Item("senhacripto")) <> Senhas.criptografa(wc_senha, strzeron(.Item("codigo"), 4)) Then Return "Senha inválida."

            ' Para habilitar este computador, frmControleLicenca grava nome e série a partir de stUsuario.
            stUsuario.maquina = wc_maquina
            stUsuario.serie = wc_serie
            ' The returned text must equal wc_computador_sem_licenca exactly for confirmar to open
            ' the licence dialog.
            If Trim(.Item("seriemaquina")) = "" Then Return wc_computador_sem_licenca
            ' Both sides are trimmed, so padding in the stored serial does not cause a mismatch.
            If Trim(.Item("seriemaquina")) <> Trim(wc_serie) Or .Item("autorizado") = False Then Return "Computador não autorizado."

            stUsuario.codigo = .Item("codigo")
            stUsuario.cod_tipo = .Item("codtipo")
            stUsuario.descr_tipo = CStr(.Item("descricaotipo"))
            stUsuario.descricao = wc_usuario
            stUsuario.senha = CStr(.Item("senhacripto"))
            ' A null codloja is stored as 0.
            stUsuario.cod_loja = If(IsDBNull(.Item("codloja")), 0, .Item("codloja"))
            stUsuario.confirma = True
        End With

        ' These assignments run only after every check has passed.
        frmInicial.dsAcesso = dsRetorno
        stLogin.usuario = wc_usuario
        stLogin.senha = stUsuario.senha
        stLogin.confirma = True
        Return ""
    End Function

End Class
