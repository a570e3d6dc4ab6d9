''' <summary>
''' Shows one discount approval, looked up by stDesconto.codigo, filling the date, the request and
''' approval text, and the original, discount and net values from the first returned row. The record
''' comes from the in-process service or the SOAP client, depending on wc_tipoacesso. Load disposes
''' the form if loading fails or the code is not found.
''' </summary>
Public Class frmAutorizacaoDescontoExibe

    Dim tbDesconto As New DataTable

    Private Sub frmAutorizacaoDescontoExibe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' "D" calls WebServiceLocal directly. Any other value goes through the client returned
            ' by criar_obj_web(0). Both branches pass the same arguments.
            If wc_tipoacesso = "D" Then
                tbDesconto = WebServiceLocal.carrega_cadastro_padrao_int(wn_wregcliente, "desconto_aprovacao", "codigo", "codigo", stDesconto.codigo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbDesconto = ws.carrega_cadastro_padrao_int(wn_wregcliente, "desconto_aprovacao", "codigo", "codigo", stDesconto.codigo)
            End If
            fechar_aguardando()
            If tbDesconto.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ' No rows means the code was not found. This shows a notice rather than an error, but
            ' it still returns False so Load closes the form.
            If tbDesconto.Rows.Count = 0 Then
                mensagem("Atenção!", "Autorização não encontrada.")
                Return False
            End If
            ' Only row 0 is read, since the lookup is by codigo.
            With tbDesconto.Rows(0)
                txtData.Text = format_data(.Item("data"))
                txtSolicitacao.Text = .Item("solicitacao").ToString
                txtAprovacao.Text = .Item("aprovacao").ToString
                ' The values are assigned without conversion, so a null value throws and is
                ' reported by the Catch.
                calOriginal.Value = .Item("vloriginal")
                calDesconto.Value = .Item("vldesconto")
                calLiquido.Value = .Item("vlliquido")
            End With
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
