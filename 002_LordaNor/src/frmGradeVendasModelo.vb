''' <summary>
''' Shows the sales of model stModelo.cod_modelo between stPegaData.inicio and stPegaData.final,
''' with a heading built from brand, model and period. It has links to print and to open
''' frmEstoqueRecebimentos. The data comes only from WebServiceLocal.frmGradeVendasModelo_carregar,
''' so when wc_tipoacesso is not "D", carrega_dataset shows a notice and Load disposes the form.
''' stModelo and stPegaData must be filled before it opens.
''' </summary>
Public Class frmGradeVendasModelo

    Dim tbVendas As New DataTable

    Private Sub frmGradeVendasModelo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_marca & " " & stModelo.descr_modelo & " - " & format_data(stPegaData.inicio) & " até " & format_data(stPegaData.final)
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    Function carrega_dataset() As Boolean
        Try
            exibir_aguardando()
            If wc_tipoacesso <> "D" Then
                ' Closed here because this early return skips the fechar_aguardando further down.
                fechar_aguardando()
                mensagem("Atenção!", "Consulta disponível apenas com acesso direto ao banco de dados.")
                Return False
            End If
            tbVendas = WebServiceLocal.frmGradeVendasModelo_carregar(wn_wregcliente, stModelo.cod_modelo, stPegaData.inicio, stPegaData.final)
            fechar_aguardando()
            GridControl1.DataSource = tbVendas
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navRecebimentos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRecebimentos.LinkClicked
        wc_nomeform = Me.Name
        frmEstoqueRecebimentos.ShowDialog()
    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Vendas do modelo: " & LabelControl1.Text, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
