' Form that reports an error on the marketplace order held in stMarketPlace. It shows codpedido,
' requires a non-blank description and a confirmation, then sends the text with
' enviar_erro_pedido_pluggto using idplugg. The form closes only after a True return with
' StatusCode 200 or 201. Every other outcome shows a message and leaves the form open so the user
' can retry.
Imports DevExpress.Utils

Public Class frmMP_ReportarErroPedido

    Private Sub frmMP_ReportarErroPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '
        lblPedido.Text = stMarketPlace.codpedido
        '
        txtDescricaoCompleta.Text = ""
        '
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        '
        '
        txtDescricaoCompleta.Text = Trim(txtDescricaoCompleta.Text)
        '
        If txtDescricaoCompleta.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do erro.")
            txtDescricaoCompleta.Focus()
        Else
            '
            If confirma("Erro", "Confirma informação de erro para o pedido ?") = False Then
                Exit Sub
            End If
            '
            Dim vf_nf As Boolean = False
            '
            Try
                If enviar_erro_pedido_pluggto(stMarketPlace.idplugg, txtDescricaoCompleta.Text) Then
                    ' StatusCode is read from stMarketPlace after the call returns. Any other
                    ' code, such as 404, is shown to the user and vf_nf stays False.
                    Select Case stMarketPlace.StatusCode
                        Case 200, 201
                            vf_nf = True
                        Case Else
                            mensagem("Atenção!", "Retorno não identificado código " & stMarketPlace.StatusCode & ".")
                    End Select
                    '
                Else
                    mensagem("Atenção!", "Não foi possível fazer a integração da NF-e.")
                End If
            Catch ex As Exception
                erro_comum(Err.Description)
            End Try
            '
            If vf_nf Then
                mensagem("Atenção!", "Erro cadastrado com sucesso.")
                Dispose()
            End If
        End If
        '
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

End Class
