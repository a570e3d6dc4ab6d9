''' <summary>
''' Lists promotion stand headers, newest code first, with their description, store code and the
''' store's trade name. A link opens the products dialog for the selected row, and others print or
''' close. With no refresh link here, the grid loads only once, in Load, which disposes the form if
''' that load fails.
''' </summary>
Public Class frmBancas

    Public tbBanca_cabec As New DataTable

    Private Sub frmBancas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' The left join keeps stands with no matching store; fantasia is null for those.
            tbBanca_cabec = consulta_query("select banca_cabec.codigo,banca_cabec.descricao,banca_cabec.cod_loja,loja.fantasia from banca_cabec left join loja on banca_cabec.cod_loja=loja.codigo order by banca_cabec.codigo desc")
            fechar_aguardando()
            ' Zero columns is the failure signal. An empty result with columns binds normally.
            If tbBanca_cabec.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbBanca_cabec
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navProdutos.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' linha_valida ensures a row is selected before the products dialog opens.
        frmBancaProdutos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Bancas de Promoção", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
