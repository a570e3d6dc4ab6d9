''' <summary>
''' Lists discount approval records, newest first by date and then code, each joined with its
''' store's trade name, in a grid whose links open the items dialog, reload, print or close. Load
''' disposes the form when the first load fails, so the screen never shows empty. The refresh link
''' reuses carrega_dataset, which reports its own errors.
''' </summary>
Public Class frmAutorizacaoDesconto

    Public tbdesconto_aprovacao_exibe As New DataTable

    Private Sub frmAutorizacaoDesconto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            ' The left join keeps approvals whose cod_loja matches no store; their fantasia comes
            ' back null.
            tbdesconto_aprovacao_exibe = consulta_query("select desconto_aprovacao.*,loja.fantasia from desconto_aprovacao left join loja on desconto_aprovacao.cod_loja=loja.codigo order by desconto_aprovacao.data desc,desconto_aprovacao.codigo desc")
            fechar_aguardando()
            ' A table with no columns is the failure signal from consulta_query. A result with
            ' columns but no rows still binds as an empty grid.
            If tbdesconto_aprovacao_exibe.Columns.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            GridControl1.DataSource = tbdesconto_aprovacao_exibe
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navItens_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navItens.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' linha_valida guards the dialog so it only opens when the grid has a usable row.
        frmAutorizacaoDescontoItens.ShowDialog()
    End Sub

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        ' The return value is ignored. On failure the grid stays bound to the table it had before.
        carrega_dataset()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Autorizações de Desconto", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
