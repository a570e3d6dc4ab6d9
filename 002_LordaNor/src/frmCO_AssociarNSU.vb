' Lets the user associate an NSU with the financial record held in stConcilia through a web
' service. Load shows the current NSU read-only, and the group's custom button unlocks it for
' editing. On confirm, the NSU is trimmed, must not be empty and must be confirmed by the user. It
' is then sent to the local or the remote service, and the first row of the reply decides success.
' Only on success are stConcilia.confirma and nsu updated before the form disposes itself.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010

Public Class frmCO_AssociarNSU

#Region "forms"
    Private Sub frmCO_AssociarNSU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtNSU.Text = stConcilia.nsu
        txtNSU.Enabled = False
    End Sub
    Private Sub GroupControl11_CustomButtonClick(sender As Object, e As BaseButtonEventArgs) Handles GroupControl11.CustomButtonClick
        txtNSU.Enabled = True
    End Sub
#End Region

#Region "botões"
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtNSU.Text = Trim(txtNSU.Text)
        If txtNSU.Text = "" Then
            mensagem("Atenção!", "Informe o NSU.")
            txtNSU.Focus()
            Exit Sub
        End If

        If confirma("Associar", "Confirma associação do NSU ?") = False Then
            Exit Sub
        End If

        Dim retorno_funcao As Boolean = True
        Dim dtProtheus As New DataTable

        ' "D" uses WebServiceLocal directly; any other value builds a remote SOAP client through
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                dtProtheus = WebServiceLocal.frmConciliacao_associar_NSU(wn_wregcliente, stConcilia.codigofinanceiro, txtNSU.Text)

            Catch ex As Exception
                ' Any exception is reported below only as a generic connection failure.
                retorno_funcao = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Try
                Call exibir_aguardando()
                Dim WebServiceRemoto As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                WebServiceRemoto = criar_obj_web(0)
                dtProtheus = WebServiceRemoto.frmConciliacao_associar_NSU(wn_wregcliente, stConcilia.codigofinanceiro, txtNSU.Text)

            Catch ex As Exception
                retorno_funcao = False
            Finally
                Call fechar_aguardando()
            End Try
        End If

        If retorno_funcao = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor para GRAVAÇÃO DE CONCILIADOS.")
            Exit Sub
        End If

        ' vf False means the server rejected the association, and its reason is in mensagem.
        If dtProtheus.Rows(0)("vf") = False Then
            erro_comum(dtProtheus.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' Callers read confirma and nsu after the dialog closes.
        stConcilia.confirma = True
        stConcilia.nsu = txtNSU.Text
        Me.Dispose()
    End Sub

    Private Sub txtNSU_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNSU.KeyPress
        ' The result of so_numeros_dev becomes Handled, so True discards the keystroke.
        e.Handled = so_numeros_dev(e, txtNSU)
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Cancelling leaves stConcilia untouched.
        Me.Dispose()
    End Sub
#End Region

End Class
