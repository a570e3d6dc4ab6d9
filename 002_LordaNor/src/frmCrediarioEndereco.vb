' Shows a dialog for adding or editing one customer address, using row and flag objects shared
' with the calling code. On load it binds the state and address lists to tables from the credit
' customer form's dataset. It then fills the controls with defaults when stEndereco.operacao is
' "I", or from stEnderecoLinha otherwise. Confirm checks the required fields and writes every
' control back into stEnderecoLinha. It then sets stEndereco.confirma so the caller knows to keep
' the row, while Cancel closes without touching that flag.
Imports DevExpress.XtraEditors

Public Class frmCrediarioEndereco

    Private Sub frmCrediarioEndereco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AestadoBindingSource.DataSource = frmFichaClienteCrediario.dsTabelas.Tables("a_estado")
        AenderecoBindingSource.DataSource = frmFichaClienteCrediario.dsTabelas.Tables("a_endereco")

        ' When filling the controls fails, the form disposes itself before it is shown, after
        ' carregar_dataset has already reported the error.
        If carregar_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carregar_dataset() As Boolean
        Try
            Rotinas.carrega_combo_tipo_logradouro(cmbTipoLogradouro)

            ' "I" means a new address: type 2, the state preset in stEndereco and "RUA" as street
            ' type, with every text box blanked.
            If stEndereco.operacao = "I" Then
                cmbTipoEndereco.EditValue = 2
                cmbEstado.EditValue = stEndereco.estado
                cmbTipoLogradouro.Text = "RUA"
                txtCEP.Text = ""
                txtLogradouro.Text = ""
                txtNumero.Text = ""
                txtComplemento.Text = ""
                txtBairro.Text = ""
                txtCidade.Text = ""
                txtObs.Text = ""
            Else
                cmbTipoEndereco.EditValue = stEnderecoLinha.Item("codtipoendereco")
                cmbEstado.EditValue = stEnderecoLinha.Item("estado")

                ' The CEP is trimmed and formatted in the row itself, not only in the text box.
                ' For example "01310100" has length 8 and becomes "01310-100", while a value that
                ' is already formatted (length 9) is left as it is.
                stEnderecoLinha.Item("cep") = Trim(stEnderecoLinha.Item("cep"))

                If Len(stEnderecoLinha.Item("cep")) = 8 Then
                    stEnderecoLinha.Item("cep") = Mid(stEnderecoLinha.Item("cep"), 1, 5) & "-" & Mid(stEnderecoLinha.Item("cep"), 6, 3)
                End If

                cmbTipoLogradouro.Text = stEnderecoLinha.Item("tipologradouro")
                txtCEP.Text = stEnderecoLinha.Item("cep")
                txtLogradouro.Text = stEnderecoLinha.Item("logradouro")
                txtNumero.Text = stEnderecoLinha.Item("numero")
                txtComplemento.Text = stEnderecoLinha.Item("complemento")
                txtBairro.Text = stEnderecoLinha.Item("bairro")
                txtCidade.Text = stEnderecoLinha.Item("cidade")
                txtObs.Text = stEnderecoLinha.Item("obs")
            End If
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The checks run in screen order and stop at the first empty field, focusing it.
        ' Complement and notes are optional.
        If txtCEP.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o CEP.")
            txtCEP.Focus()
            Exit Sub
        End If

        If cmbTipoLogradouro.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Tipo de Logradouro.")
            cmbTipoLogradouro.Focus()
            Exit Sub
        End If

        If txtLogradouro.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Logradouro.")
            txtLogradouro.Focus()
            Exit Sub
        End If

        If txtNumero.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Número.")
            txtNumero.Focus()
            Exit Sub
        End If

        If txtBairro.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o Bairro.")
            txtBairro.Focus()
            Exit Sub
        End If

        If txtCidade.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe a Cidade.")
            txtCidade.Focus()
            Exit Sub
        End If

        ' All ten columns are written between BeginEdit and EndEdit, so the row takes the edit as
        ' one change.
        stEnderecoLinha.BeginEdit()
        stEnderecoLinha.Item("codtipoendereco") = cmbTipoEndereco.EditValue
        stEnderecoLinha.Item("estado") = cmbEstado.EditValue
        stEnderecoLinha.Item("tipologradouro") = cmbTipoLogradouro.Text
        stEnderecoLinha.Item("cep") = txtCEP.Text
        stEnderecoLinha.Item("logradouro") = txtLogradouro.Text
        stEnderecoLinha.Item("numero") = txtNumero.Text
        stEnderecoLinha.Item("complemento") = txtComplemento.Text
        stEnderecoLinha.Item("bairro") = txtBairro.Text
        stEnderecoLinha.Item("cidade") = txtCidade.Text
        stEnderecoLinha.Item("obs") = txtObs.Text
        stEnderecoLinha.EndEdit()

        ' The flag is set only on this path, so Cancel leaves it with whatever value it had
        ' before.
        stEndereco.confirma = True

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' The length is counted after trimming and includes the hyphen. "01310-100" (9) passes,
        ' while "0131010" (7) is rejected before any lookup.
        If Len(Trim(txtCEP.Text)) < 8 Then
            Rotinas.mensagem("Atenção", "Informe o CEP completo, com 8 dígitos.")
            txtCEP.Focus()
            Exit Sub
        End If

        ' Clearing first stops rows from an earlier lookup from being mistaken for this result.
        DsFornecedor.completa_cep.Rows.Clear()

        exibir_aguardando()
        Call RotinasWeb.popular_tabela_cep(txtCEP.Text, 1, DsFornecedor.completa_cep)
        fechar_aguardando()

        If DsFornecedor.completa_cep.Count = 0 Then
            Rotinas.mensagem("Atenção", "CEP não encotrado.")

            txtCEP.Focus()
            Exit Sub
        End If

        ' Only the first result is used. Each value is cut to 10, 60 or 40 characters and
        ' upper-cased to match the other fields.
        With DsFornecedor.completa_cep.Rows(0)
            cmbTipoLogradouro.Text = UCase(Mid(.Item("tipologradouro"), 1, 10))
            txtLogradouro.Text = UCase(Mid(.Item("logradouro"), 1, 60))
            txtBairro.Text = UCase(Mid(.Item("bairro"), 1, 40))
            txtCidade.Text = UCase(Mid(.Item("cidade"), 1, 40))
            cmbEstado.EditValue = .Item("estado")
        End With

        ' The lookup does not supply a house number, so focus moves to that field next.
        txtNumero.Focus()
    End Sub
End Class
