''' <summary>
''' Loads the cred_faixaacordoavista records into tbFaixaAcordo and binds them to the grid, closing
''' the form if loading fails. Insert and edit set the shared wc_operacao flag ("I" or "A") and then
''' open the maintenance form modally. Delete hands the focused grid row to excluir_registro.
''' </summary>
Public Class frmCredFaixaAcordoAvista
    Public tbFaixaAcordo As New DataTable

    Private Sub frmCredFaixaAcordoAvista_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_dataset() Then Dispose()
    End Sub
    Function carregar_dataset() As Boolean
        tbFaixaAcordo.Rows.Clear()
        Try
            exibir_aguardando()
            ' An access type of "D" loads the table through the local carrega_cadastro_padrao. Any
            ' other value makes the same request through the web service client.
            If wc_tipoacesso = "D" Then
                tbFaixaAcordo = carrega_cadastro_padrao(wn_wregcliente, "cred_faixaacordoavista", "inicio")
            Else
                Dim objweb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                objweb = criar_obj_web(0)
                tbFaixaAcordo = objweb.carrega_cadastro_padrao(wn_wregcliente, "cred_faixaacordoavista", "inicio")
            End If
            fechar_aguardando()
            ' An empty result counts as a load failure, so the Load handler disposes the form.
            If tb_Vazia(tbFaixaAcordo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CredfaixaacordoavistaBindingSource.DataSource = tbFaixaAcordo
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, because an exception skips the earlier
            ' call.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmCredFaixaAcordoAvistaManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Editing needs a valid selected row in GridView1.
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmCredFaixaAcordoAvistaManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbFaixaAcordo, wn_linhadev(GridView1), "cred_faixaacordoavista", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
