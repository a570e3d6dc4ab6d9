''' <summary>
''' Shows the income bands table "cred_faixasrenda" in a grid, loaded by carregar_dataset, and
''' disposes the form on load if loading fails. The include and alter links set the shared
''' wc_operacao flag before opening the maintenance dialog, and delete passes the grid's row to
''' excluir_registro.
''' </summary>
Public Class frmCredFaixasRenda
    ''' <summary>
    ''' Replaced by the returned table on each successful fetch, so references to it taken earlier
    ''' keep the old table.
    ''' </summary>
    Public tbRenda As New DataTable

    Private Sub frmCredFaixasRenda_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not carregar_dataset() Then
            Dispose()
        End If
    End Sub
    Public Function carregar_dataset() As Boolean
        tbRenda.Rows.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the local routine supplies the data; any other value
            ' fetches it through the web service client.
            If wc_tipoacesso = "D" Then
                tbRenda = carrega_cadastro_padrao(wn_wregcliente, "cred_faixasrenda", "inicio")
            Else
                Dim CnxWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                CnxWeb = criar_obj_web(0)
                tbRenda = CnxWeb.carrega_cadastro_padrao(wn_wregcliente, "cred_faixasrenda", "inicio")
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so the load handler disposes the form.
            If tb_Vazia(tbRenda) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            CredfaixasrendaBindingSource.DataSource = tbRenda
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so it does not stay open after an error.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' Cleared before an insert so a confirmation left from an earlier dialog is not carried
        ' over.
        wl_confirma = False
        frmCredFaixasRendaManutencao.ShowDialog()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Without a valid focused row, the alter dialog is not opened.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        wc_operacao = "A"
        frmCredFaixasRendaManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbRenda, wn_linhadev(GridView1), "cred_faixasrenda", "codigo", "inicio", GridView1, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
