''' <summary>
''' Lets the user pick one active driver from transferencia_motorista and passes the choice back
''' through the shared stMotorista. The list is loaded and bound during Load. Confirm writes the
''' code and the flag before closing, while cancel closes without writing either.
''' </summary>
Public Class frmTransferenciaMotorista

    Dim tbtransferencia_motorista As New DataTable

    Private Sub frmTransferenciaMotorista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails, the form disposes itself during Load, so it never shows an empty
        ' list.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' Both paths ask for codigo and descricao, ordered by descricao, with only rows where
            ' ativo=1.
            If wc_tipoacesso = "D" Then
                tbtransferencia_motorista = WebServiceLocal.carrega_cadastro_padrao_2order(wn_wregcliente, "transferencia_motorista", "codigo,descricao", "descricao", "", "ativo=1")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbtransferencia_motorista = ws.carrega_cadastro_padrao_2order(wn_wregcliente, "transferencia_motorista", "codigo,descricao", "descricao", "", "ativo=1")
            End If
            fechar_aguardando()
            ' An empty result is treated like an exception, so both end with False.
            If tb_Vazia(tbtransferencia_motorista) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            TransferenciamotoristaBindingSource.DataSource = tbtransferencia_motorista
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If IsDBNull(cmbMotorista.EditValue) OrElse cmbMotorista.EditValue Is Nothing Then
            mensagem("Atenção!", "Selecione o motorista.")
            cmbMotorista.Focus()
            Exit Sub
        End If
        ' Nothing in this form sets confirma back to False, so its value after cancel is whatever
        ' it held before.
        stMotorista.codigo = cmbMotorista.EditValue
        stMotorista.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
