' Edits the three status codes (analysis, payment, contact) of the defect row selected in
' frmDefeitos's grid. On load it fills the lookups from frmDefeitos's status tables and from that
' row. Confirm sends one update for those fields, through either a local or a SOAP web service.
' Only when the server reports success does it copy the values into the in-memory row and close.
' frmDefeitos must stay open with the same row selected throughout.
Imports DevExpress.XtraEditors

Public Class frmDefeitoStatus
    Private Sub frmDefeitoStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lookup lists are frmDefeitos's own tables, so that form must already have loaded
        ' them.
        DefeitostatusanaliseBindingSource.DataSource = frmDefeitos.tbStatusAnalise
        DefeitostatuspagamentoBindingSource.DataSource = frmDefeitos.tbStatusPagamento
        DefeitostatuscontatoBindingSource.DataSource = frmDefeitos.tbStatusContato

        ' The row is found again by the same call after saving, so the grid selection must not
        ' change while this dialog is open.
        With frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))
            lblCliente.Text = .Item("nomecliente")
            LookUpEdit1.EditValue = .Item("cod_statusanalise")
            LookUpEdit2.EditValue = .Item("cod_statuspagamento")
            LookUpEdit3.EditValue = .Item("cod_statuscontato")
        End With
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma("Status", "Confirma alterações de Status ?") = False Then Exit Sub
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")

        ' Builds one update entry for table defeito keyed by codigo, plus one Int field entry per
        ' status lookup.
        tabelas_IUD_criar(tabelas, campos)
        tabelas_IUD_inserirtabela(tabelas, "update", "defeito", "codigo", stDefeito.codigo)
        tabelas_IUD_inserircampo(campos, "defeito", "cod_statusanalise", "Int", LookUpEdit1.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "defeito", "cod_statuspagamento", "Int", LookUpEdit2.EditValue, Today, "", 0, False)
        tabelas_IUD_inserircampo(campos, "defeito", "cod_statuscontato", "Int", LookUpEdit3.EditValue, Today, "", 0, False)

        Dim wn_vfservidor As Boolean = True
        Dim tbRet As New DataTable

        ' Access type "D" uses the local service; any other value uses a SOAP client. An exception
        ' on either path counts as a connection failure.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbRet = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wn_vfservidor = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Dim Servico_web As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                Servico_web = criar_obj_web(0)
                tbRet = Servico_web.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)
            Catch ex As Exception
                wn_vfservidor = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wn_vfservidor = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server answers in row 0 with vf and mensagem; on failure the dialog stays open.
        If tbRet.Rows(0)("vf") = False Then
            erro_comum(tbRet.Rows(0)("mensagem"))
            Exit Sub
        Else
            With frmDefeitos.tbDefeito.Rows(wn_linhadev(frmDefeitos.GridView1))
                .Item("cod_statusanalise") = LookUpEdit1.EditValue
                .Item("cod_statuspagamento") = LookUpEdit2.EditValue
                .Item("cod_statuscontato") = LookUpEdit3.EditValue
                ' Marks the row unchanged, since the server already holds these values.
                .AcceptChanges()
            End With
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without sending anything.
        Me.Dispose()
    End Sub
End Class
