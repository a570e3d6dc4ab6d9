''' <summary>
''' Loads the group table when the form opens and binds it to the grid, closing the form if loading
''' fails. The data comes from the local service or a remote web service, depending on the access
''' type. The change link opens the maintenance dialog only for a valid grid row.
''' </summary>
Public Class frmMPGrupo
    Public tbGrupo As New DataTable

    Private Sub frmMPGrupo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        tbGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Only "D" uses the local service; every other access type goes to the remote client.
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                tbGrupo = WebServiceLocal.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
            Else
                Dim ws_remoto As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws_remoto = criar_obj_web(0)
                tbGrupo = ws_remoto.carrega_cadastro_padrao(VariaveisPublicas.wn_wregcliente, "grupo", "descricao")
            End If
            fechar_aguardando()
            ' An empty result counts as failure, so the Load handler disposes the form.
            If tb_Vazia(tbGrupo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '--
            GrupoBindingSource.DataSource = tbGrupo
            '--
            Return True
        Catch ex As Exception
            ' Closes the waiting indicator on exceptions too, so it doesn't stay open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' Without a valid selected row, the maintenance dialog would have nothing to edit.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        frmMPGrupoManutencao.ShowDialog()
    End Sub


    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub


End Class
