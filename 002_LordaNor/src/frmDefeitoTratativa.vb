''' <summary>
''' Edits the treatment text of the defect row selected in frmDefeitosFornecedor's grid. It loads
''' the text on open and, on confirm, sends an update of defeito_agrupado keyed by codigo through a
''' web service. The grid row is changed only when the server reports success. wn_linhadev must
''' resolve to the same row at load and confirm, so the grid selection must not change while this
''' form is open.
''' </summary>
Public Class frmDefeitoTratativa
    Private Sub frmDefeitoTratativa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtObs.Text = frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))("tratativa")
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtObs.Text = Trim(txtObs.Text)
        Dim wn_codigo As Integer
        wn_codigo = frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))("codigo")
        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        tabelas_IUD_criar(tb_tabelas, tb_campos)
        tabelas_IUD_inserirtabela(tb_tabelas, "update", "defeito_agrupado", "codigo", wn_codigo)
        tabelas_IUD_inserircampo(tb_campos, "defeito_agrupado", "tratativa", "String", 0, Today, txtObs.Text, 0, False)
        Dim wb_prox As Boolean = True
        Dim tb_retorno As New DataTable()
        ' Access type "D" uses WebServiceLocal; any other value uses the SOAP client from
        ' criar_obj_web(0).
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tb_retorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_prox = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim crm = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                crm = criar_obj_web(0)
                tb_retorno = crm.atualizar_tabelas_padrao(wn_wregcliente, tb_tabelas, tb_campos, "", "", 0)
            Catch ex As Exception
                wb_prox = False
            Finally
                fechar_aguardando()
            End Try
        End If
        ' wb_prox turns False on any exception from either call, not only on connection failures.
        If wb_prox = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
        Else
            ' A false vf in the first result row shows mensagem and leaves the form open with the
            ' row unchanged.
            If tb_retorno.Rows(0)("vf") = False Then
                erro_comum(tb_retorno.Rows(0)("mensagem"))
            Else
                frmDefeitosFornecedor.tbDefeito_agrupado.Rows(wn_linhadev(frmDefeitosFornecedor.GridView1))("tratativa") = txtObs.Text
                Dispose()

            End If
        End If
    End Sub
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without sending anything.
        Dispose()
    End Sub
End Class
