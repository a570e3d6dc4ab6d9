''' <summary>
''' Records a credit or debit against the gift voucher currently selected in frmValePresente's
''' GridView2, using that form's store and operation tables for the two lookups. On confirm it
''' checks the amount and signs it by operation type. It then posts the entry through
''' WebServiceLocal or a SOAP client, depending on the access type. On success it adds the signed
''' amount to the voucher row's balance and closes.
''' </summary>
Public Class frmValePresenteLancamento
    Private wn_codigo As Integer
    Private Sub frmValePresenteLancamento_Load(sender As Object, e As EventArgs) Handles Me.Load
        LojaBindingSource.DataSource = frmValePresente.tbLoja
        ValepresenteoperacaoBindingSource.DataSource = frmValePresente.tbOperacao
        ' Both lookups default to the first row's codigo, so an empty tbLoja or tbOperacao would
        ' fail here.
        LookUpEdit2.EditValue = frmValePresente.tbLoja.Rows(0).Item("codigo")
        LookUpEdit1.EditValue = frmValePresente.tbOperacao.Rows(0).Item("codigo")
        calValor.Value = 0
        LabelControl1.Text = frmValePresente.tbVale.Rows(Rotinas.wn_linhadev(frmValePresente.GridView2)).Item("numero")

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If calValor.Value <= 0 Then
            Rotinas.mensagem("Atenção!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If
        If Rotinas.confirma("Salvar", "Pode salvar lançamento ?") = False Then
            Exit Sub
        End If
        ' The same selected grid row feeds the label, this code and the later balance update.
        wn_codigo = frmValePresente.tbVale.Rows(Rotinas.wn_linhadev(frmValePresente.GridView2)).Item("codigo")

        Dim vf As Boolean = True
        Dim tbRetorno As New DataTable

        Dim wn_valor As Decimal = calValor.Value
        Dim ws_tipo As String = Rotinas.find_dataset(frmValePresente.tbOperacao, "codigo", "tipo", LookUpEdit1.EditValue)
        ' Operations of type "D" are sent negated: entering 50 posts -50 and later lowers
        ' valorsaldo by 50.
        If ws_tipo = "D" Then
            wn_valor *= -1
        End If

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tbRetorno = WebServiceLocal.frmValePresente_lancamento(VariaveisPublicas.wn_wregcliente, wn_codigo, LookUpEdit2.EditValue, VariaveisPublicas.stUsuario.codigo, wn_valor, LookUpEdit1.EditValue)
            Catch ex As Exception
                ' Any exception, not only a connection failure, ends up as the "could not connect"
                ' message below.
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Try
                Rotinas.exibir_aguardando()
                Dim wsw As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsw = Rotinas.criar_obj_web(0)
                tbRetorno = wsw.frmValePresente_lancamento(VariaveisPublicas.wn_wregcliente, wn_codigo, LookUpEdit2.EditValue, VariaveisPublicas.stUsuario.codigo, wn_valor, LookUpEdit1.EditValue)
            Catch ex As Exception
                vf = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        End If
        If vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        ' The first row of the returned table carries vf and mensagem, and the local row is
        ' changed only when vf is true.
        If tbRetorno.Rows(0).Item("vf") = False Then
            Rotinas.erro_comum(tbRetorno.Rows(0).Item("mensagem"))
            Exit Sub
        Else
            With frmValePresente.tbVale.Rows(Rotinas.wn_linhadev(frmValePresente.GridView2))
                .Item("valorsaldo") += wn_valor
                ' AcceptChanges keeps the new balance from being seen as a pending edit.
                .AcceptChanges()
            End With
            Dispose()
        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without posting anything.
        Dispose()
    End Sub
End Class
