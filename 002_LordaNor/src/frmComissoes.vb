''' <summary>
''' Shows commissions for the range in dtInicio and dtFinal, which Load presets from
''' primeiro_dia(Today) through Today before carrega_dataset runs. carrega_dataset works only when
''' wc_tipoacesso is "D". It replaces tbComissoes with the server result and rebinds GridControl1.
''' Any other access type, or an exception, returns False, which closes the form on Load but leaves
''' the grid unchanged on navAtualizar. frmComissoesDetalhe reads tbComissoes and both date editors.
''' navDetalhe opens it for the focused row and refreshes the grid afterwards.
''' </summary>
Public Class frmComissoes

    Public tbComissoes As New DataTable

    Private Sub frmComissoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = Today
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
            tbComissoes = WebServiceLocal.frmComissoes_carregar(wn_wregcliente, dtInicio.DateTime, dtFinal.DateTime)
            fechar_aguardando()
            GridControl1.DataSource = tbComissoes
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navAtualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAtualizar.LinkClicked
        carrega_dataset()
    End Sub

    Private Sub navDetalhe_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navDetalhe.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        frmComissoesDetalhe.ShowDialog()
        GridControl1.RefreshDataSource()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Comissões de " & format_data(dtInicio.DateTime) & " até " & format_data(dtFinal.DateTime), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
