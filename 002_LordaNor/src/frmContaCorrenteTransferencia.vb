''' <summary>
''' Dialog that transfers an amount between two current accounts, binding both lookups to
''' frmContaCorrente's account table. Confirm validates the input, calls the transfer service and
''' closes the form. stPagarNota.confirma is set True only after the service reports success, and
''' False on cancel.
''' </summary>
Public Class frmContaCorrenteTransferencia


    Private Sub frmContaCorrenteTransferencia_Load(sender As Object, e As EventArgs) Handles Me.Load
        CpcontacorrenteBindingSource.DataSource = frmContaCorrente.tbConta
        lookConta.EditValue = frmContaCorrente.lookConta.EditValue
        ' Both lookups start on the same account, so the user must change one before confirm will
        ' proceed.
        lookContaEntra.EditValue = frmContaCorrente.lookConta.EditValue
        calValor.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If lookConta.EditValue = lookContaEntra.EditValue Then
            Rotinas.mensagem("Atenção!", "Conta de Saída não pode ser a mesma conta de Entrada.")
            Exit Sub
        End If
        If calValor.Value <= 0 Then
            Rotinas.mensagem("Atenção!", "Valor do lançamento inválido.")
            Exit Sub
        End If

        Dim valor As Double = calValor.Value
        Dim complemento As String = "SAÍDA DE TRANSFERÊNCIA PARA CONTA " & lookContaEntra.Text
        Dim complemento2 As String = "ENTRADA DE TRANSFERÊNCIA DA CONTA " & lookConta.Text

        Dim vf As Boolean = True
        Dim tb As New DataTable
        ' When wc_tipoacesso is "D" the call goes through WebServiceLocal; otherwise it uses a
        ' SOAP client, with the same arguments.
        If wc_tipoacesso = "D" Then

            Try
                Rotinas.exibir_aguardando()
                tb = WebServiceLocal.frmContaCorrente_Transferir(wn_wregcliente, lookConta.EditValue, lookContaEntra.EditValue, complemento, complemento2, valor, stUsuario.codigo)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else

            Try
                Rotinas.exibir_aguardando()
                Dim ws_ns As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The client created on the previous line is replaced by the one
                ' Rotinas.criar_obj_web returns.
                ws_ns = Rotinas.criar_obj_web(0)
                tb = ws_ns.frmContaCorrente_Transferir(wn_wregcliente, lookConta.EditValue, lookContaEntra.EditValue, complemento, complemento2, valor, stUsuario.codigo)

            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If

        ' An exception in either branch only clears vf, so every failure shows this one message
        ' and the form stays open.
        If vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first row of the service's reply holds a "vf" success flag and a "mensagem" text
        ' that is shown on failure.
        If tb.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        stPagarNota.confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPagarNota.confirma = False
        Me.Dispose()
    End Sub


End Class
