''' <summary>
''' Edits one income entry of a credit customer in a dialog. On load, the three lookups are bound to
''' tables of the shared dataset on frmFichaClienteCrediario, and the fields are filled from
''' defaults or from the row stRendaLinha, chosen by stRenda.operacao. Confirming writes the values
''' back into that same row and sets stRenda.confirma to True; cancelling changes neither.
''' </summary>
Public Class frmCrediarioRenda

    Private Sub frmCrediarioRenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClientestiporendaBindingSource.DataSource = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tiporenda")
        ClientestipocomprovarendaBindingSource.DataSource = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tipocomprovarenda")
        ClientestipotrabalhoBindingSource.DataSource = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tipotrabalho")
        ' If filling the fields fails, the form disposes itself while still loading.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carregar_dataset() As Boolean
        Try

            ' For insert ("I"), each lookup defaults to the first row's codigo, so an empty table
            ' throws and ends in the Catch; any other operation value loads from stRendaLinha.
            If stRenda.operacao = "I" Then
                LookUpEdit1.EditValue = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tiporenda").Rows(0).Item("codigo")
                LookUpEdit2.EditValue = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tipocomprovarenda").Rows(0).Item("codigo")
                LookUpEdit3.EditValue = frmFichaClienteCrediario.dsTabelas.Tables("clientes_tipotrabalho").Rows(0).Item("codigo")
                CalcEdit1.Value = 0D
                txtObs.Text = ""
            Else
                LookUpEdit1.EditValue = stRendaLinha.Item("codtiporenda")
                LookUpEdit2.EditValue = stRendaLinha.Item("codcomprovante")
                LookUpEdit3.EditValue = stRendaLinha.Item("codtipotrabalho")
                ' A DBNull valor or obs makes CDec or CStr throw, which also lands in the Catch.
                CalcEdit1.Value = CDec(stRendaLinha.Item("valor"))
                txtObs.Text = CStr(stRendaLinha.Item("obs"))
            End If

            Return True
        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Zero or negative income is rejected, while the three lookups are not checked.
        If CalcEdit1.Value <= 0D Then
            Call mensagem("Atenção!", "Informe a Renda.")
            CalcEdit1.Focus()
            Exit Sub
        End If

        ' BeginEdit and EndEdit apply all five fields to the row as one edit.
        stRendaLinha.BeginEdit()
        stRendaLinha.Item("codtiporenda") = LookUpEdit1.EditValue
        stRendaLinha.Item("codcomprovante") = LookUpEdit2.EditValue
        stRendaLinha.Item("codtipotrabalho") = LookUpEdit3.EditValue
        stRendaLinha.Item("valor") = CalcEdit1.Value
        stRendaLinha.Item("obs") = txtObs.Text
        stRendaLinha.EndEdit()

        stRenda.confirma = True

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
