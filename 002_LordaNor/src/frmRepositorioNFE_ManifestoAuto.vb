' Shows the "manifestarAuto" flag from frmRepositorioNFE's parameter table in a radio group and
' saves a new choice to the server's "parametros" table. The server is called through the local
' web service when access type is "D", and through a remote SOAP client otherwise. The in-memory
' parameter row changes and the form closes only after the server reports success.
Imports RestSharp
Imports System.Web
Public Class frmRepositorioNFE_ManifestoAuto
    Private Sub frmRepositorioNFE_ManifestoAuto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assumes tbParametros holds at least one row.
        RadioGroup1.EditValue = frmRepositorioNFE.tbParametros.rows(0)("manifestarAuto")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Not confirma("Manifesto", "Confirma opção de Manifestação ?") Then
            Exit Sub
        End If

        If confirmar_opcao() Then
            ' Updated only after the server write succeeds, so the local copy stays in step with
            ' the database.
            frmRepositorioNFE.tbParametros.rows(0)("manifestarAuto") = RadioGroup1.EditValue
            Me.Dispose()

        Else
            erro_comum("Não foi possível gravar opção.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the call throws or when the first returned row's "vf" is False.
    ''' </summary>
    Function confirmar_opcao() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")

        tabelas_IUD_criar(tbTabelas, tbCampos)
        tabelas_IUD_inserirtabela(tbTabelas, "update", "parametros", "", 0)

        ' The whole update carries one Bit field holding the radio value.
        tabelas_IUD_inserircampo(tbCampos, "parametros", "manifestarAuto", "Bit", 0, Today(), "", 0, RadioGroup1.EditValue)

        Dim ret As Boolean = True
        Dim dsRet As New DataTable

        If wc_tipoacesso = "D" Then

            Try
                dsRet = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                ret = False
            Finally

            End Try
        Else
            Try
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                dsRet = ws.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
            Catch ex As Exception
                ret = False
            Finally

            End Try
        End If

        If Not ret Then
            Return False
        Else
            ' Assumes the service always returns at least one row when it does not throw.
            If dsRet.Rows(0)("vf") = False Then
                Return False
            End If

        End If

        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without saving anything.
        Me.Dispose()
    End Sub
End Class
