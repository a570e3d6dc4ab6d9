''' <summary>
''' Edits the status of the exchange voucher selected in frmValeTroca's GridView2. The Load handler
''' copies that row into the controls. The confirm handler checks the values for the chosen status
''' and sends the change to a web service. Only on success does it write the values back into
''' frmValeTroca.tbVale. Both handlers find the row again with wn_linhadev on the same grid, so they
''' act on whichever row is selected at that moment. When wc_tipoacesso is "D" the call goes to
''' WebServiceLocal; otherwise it goes to a SOAP client from criar_obj_web(0).
''' </summary>
Public Class frmValeTrocaAlteraStatus

    Private Sub frmValeTrocaAlteraStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' exibir informações do vale troca selecionado
        LojaBindingSource.DataSource = My.Forms.frmValeTroca.tbLoja
        ValetrocastatusBindingSource.DataSource = My.Forms.frmValeTroca.tbStatus
        Dim r As DataRow = My.Forms.frmValeTroca.tbVale.Rows(wn_linhadev(My.Forms.frmValeTroca.GridView2))
        lblCliente.Text = r("nomecliente")
        lblNumero.Text = r("numero")
        lblValor.Text = Format(r("valor"), "n2")
        LookUpEdit1.EditValue = r("cod_status")
        If IsDBNull(r("cod_lojauso")) Then
            ' -1 is the "no store" marker that cmdConfirma_Click tests for under status 2 and
            ' sends as-is to the service.
            LookUpEdit2.EditValue = -1
        Else
            LookUpEdit2.EditValue = r("cod_lojauso")
        End If
        If IsDBNull(r("dtutiliza")) Then
            ' A voucher never used has no usage date, so the editor starts at today instead of
            ' being left empty.
            dtUtiliza.DateTime = Today
        Else
            dtUtiliza.DateTime = r("dtutiliza")
        End If
        calValor.Value = r("valorusado")
        r = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Any status other than 1, 2 or 3 skips every check and goes straight to confirmation.
        Select Case LookUpEdit1.EditValue
            Case 1  ' disponível
                ' data do uso, valor utilizado e loja não devem ser informados
                LookUpEdit2.EditValue = -1
                calValor.Value = 0
                If calValor.Value <> 0 Then
                    mensagem("Atenção!", "Valor utilizado deve ser zero para status DISPONÍVEL.")
                    calValor.Focus()
                    Exit Sub
                End If
            Case 2  'usado
                ' requer as informações obrigatórias
                If LookUpEdit2.EditValue = -1 Then
                    mensagem("Atenção!", "Informe a loja que utilizou o Vale Troca.")
                    LookUpEdit2.Focus()
                    Exit Sub
                End If
                If calValor.Value <= 0 Then
                    mensagem("Atenção!", "Valor utilizado deve ser informado.")
                    calValor.Focus()
                    Exit Sub
                End If
            Case 3  ' cancelado
                ' data do uso, valor utilizado e loja não devem ser informados
                LookUpEdit2.EditValue = -1
                calValor.Value = 0
                If calValor.Value <> 0 Then
                    mensagem("Atenção!", "Valor utilizado deve ser zero para status CANCELADO.")
                    calValor.Focus()
                    Exit Sub
                End If
        End Select
        If Not confirma("Status", "Pode alterar status do Vale Troca?") Then Exit Sub
        '   ENVIAR SITE
        Dim n As Integer = My.Forms.frmValeTroca.tbVale.Rows(wn_linhadev(My.Forms.frmValeTroca.GridView2))("codigo")
        Dim vejaconexao As Boolean = True
        Dim vaidados As DataTable = New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                vaidados = WebServiceLocal.frmValeTroca_alterastatus(wn_wregcliente, n, dtUtiliza.DateTime, CSng(calValor.Value), CInt(LookUpEdit1.EditValue), CInt(LookUpEdit2.EditValue))
            Catch ex As Exception
                vejaconexao = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                vaidados = wss.frmValeTroca_alterastatus(wn_wregcliente, n, dtUtiliza.DateTime, CSng(calValor.Value), CInt(LookUpEdit1.EditValue), CInt(LookUpEdit2.EditValue))
            Catch ex As Exception
                vejaconexao = False
            Finally
                fechar_aguardando()
            End Try
        End If

        ' An exception from either service path lands here, and the local row is left untouched.
        If Not vejaconexao Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service answers with a table whose first row carries the success flag vf and, on
        ' failure, the error text in mensagem.
        If vaidados.Rows(0)("vf") = False Then
            erro_comum(vaidados.Rows(0)("mensagem"))
        Else
            ' alterar status localmente 
            With My.Forms.frmValeTroca.tbVale.Rows(wn_linhadev(My.Forms.frmValeTroca.GridView2))
                ' Status 1 stores no date, and any other status keeps the picker's date. The store
                ' is kept only for status 2, so a cancelled voucher (3) gets a date but a null
                ' store.
                .Item("dtutiliza") = IIf(LookUpEdit1.EditValue = 1, DBNull.Value, dtUtiliza.DateTime)
                .Item("valorusado") = calValor.Value
                .Item("cod_lojauso") = IIf(LookUpEdit1.EditValue = 2, LookUpEdit2.EditValue, DBNull.Value)
                .Item("cod_status") = LookUpEdit1.EditValue
                ' Marks the edited row as unchanged, so these values are not seen as pending
                ' edits.
                .AcceptChanges()
            End With
            ' The form closes only after a successful update; on a service error it stays open for
            ' correction.
            Dispose()
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub

End Class
