''' <summary>
''' Lists the colours registered for the model in stModelo by loading modelo_cor rows filtered on
''' cod_modelo and binding them to the grid. A row must be selected before frmAlterarCorManutencao
''' opens. The grid is then redrawn from the same table.
''' </summary>
Public Class frmAlterarCor

    Public tbmodelo_cor As New DataTable

    Private Sub frmAlterarCor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Alterar Cor - " & stModelo.descr_modelo
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo_cor = WebServiceLocal.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "codigo,cod_modelo,cod_cor,cor_aux", "cor_aux", "", "cod_modelo", stModelo.cod_modelo)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbmodelo_cor = ws.carrega_cadastro_padrao_int_2order(wn_wregcliente, "modelo_cor", "codigo,cod_modelo,cod_cor,cor_aux", "cor_aux", "", "cod_modelo", stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' A table with no columns counts as a failed load. A table with columns but no rows
            ' still opens the form with an empty grid.
            If tbmodelo_cor.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbmodelo_cor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        frmAlterarCorManutencao.ShowDialog()
        ' Only the grid display is refreshed from tbmodelo_cor. Nothing is reloaded from the
        ' server.
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
