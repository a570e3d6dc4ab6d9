''' <summary>
''' Fechamento de Caixa: a tela que imprime preenche os rótulos e o DataSource antes de ShowPreview/Print.
''' </summary>
Public Class rptFechamentoCaixa

    ' One part of the closing: its title, then description, quantity and value of each row of the table
    ' frmListagemCaixaImprimeFechamento (or impressao_caixa) fills.
    Private Function secao(wc_titulo As String, wc_tabela As String) As DevExpress.XtraReports.UI.DetailReportBand
        Dim banda As New DevExpress.XtraReports.UI.DetailReportBand With {.Name = wc_tabela, .DataMember = wc_tabela}
        Dim cabec As New DevExpress.XtraReports.UI.ReportHeaderBand
        cabec.Controls.Add(New DevExpress.XtraReports.UI.XRLabel With {.Text = wc_titulo, .LocationFloat = New DevExpress.Utils.PointFloat(0!, 10!), .SizeF = New System.Drawing.SizeF(650!, 20!)})
        Dim linha As New DevExpress.XtraReports.UI.DetailBand
        ' Field, left and width of each column.
        For Each wc_campo As String() In {({"descricao", "0", "400"}), ({"qtd", "400", "100"}), ({"valor", "500", "100"})}
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(CSng(wc_campo(1)), 0!), .SizeF = New System.Drawing.SizeF(CSng(wc_campo(2)), 20!)}
            lbl.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, wc_tabela & "." & wc_campo(0), If(wc_campo(0) = "valor", "{0:n2}", "")))
            linha.Controls.Add(lbl)
        Next
        banda.Bands.AddRange({cabec, linha})
        Return banda
    End Function

End Class
