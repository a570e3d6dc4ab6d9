''' <summary>
''' Shows the detail lines of the commission row focused in frmComissoes. The title takes that row's
''' descricao, and carrega_dataset queries with its codigo and the date range of frmComissoes, so
''' this form needs a valid focused row there. Like frmComissoes, it loads only with access type "D"
''' and closes itself on failure. After frmComissoesAlterar closes, navAlterar recomputes
''' total_comissao for the focused line as vlliquido times comissao over 100, rounded to 2 places:
''' 250 at 3 gives 7.5. AcceptChanges then marks the table unchanged.
''' </summary>
Public Class frmComissoesDetalhe

    Public tbComissaoDetalhe As New DataTable

    Private Sub frmComissoesDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Comissões - " & frmComissoes.tbComissoes.Rows(wn_linhadev(frmComissoes.GridView1)).Item("descricao")
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso <> "D" Then
                fechar_aguardando()
                mensagem("Atenção!", "Consulta disponível apenas com acesso direto ao banco de dados.")
                Return False
            End If
            tbComissaoDetalhe = WebServiceLocal.frmComissoesDetalhe_carregar(wn_wregcliente, frmComissoes.tbComissoes.Rows(wn_linhadev(frmComissoes.GridView1)).Item("codigo"), frmComissoes.dtInicio.DateTime, frmComissoes.dtFinal.DateTime)
            fechar_aguardando()
            GridControl2.DataSource = tbComissaoDetalhe
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        frmComissoesAlterar.ShowDialog()
        With tbComissaoDetalhe.Rows(wn_linhadev(GridView2))
            .Item("total_comissao") = Math.Round(.Item("vlliquido") * .Item("comissao") / 100, 2)
        End With
        tbComissaoDetalhe.AcceptChanges()
    End Sub

    Private Sub navVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVenda.LinkClicked
        If Not linha_valida(GridView2) Then Exit Sub
        wc_nomeform = Me.Name
        frmListagemCaixaDetalheVenda.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl2, GridView2, Me.Text, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
