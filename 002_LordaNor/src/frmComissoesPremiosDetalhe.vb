' Shows one seller's commission and prize figures from frmComissoesPremios in a vertical grid,
' with links to hide zero-valued rows, print and close. Load copies the selected row into this
' form's own table, and the hide handler then reads that copy at row 0.
Imports DevExpress.XtraNavBar

Public Class frmComissoesPremiosDetalhe

    Private Sub frmComissoesPremiosDetalhe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A blank row must be added first so Rows(0) exists. Copying by column index assumes both
        ' tables share the same column order.
        DsFinanceito.agrupado_vendedor.Rows.Add()
        With DsFinanceito.agrupado_vendedor.Rows(0)
            For i As Integer = 0 To DsFinanceito.agrupado_vendedor.Columns.Count - 1
                .Item(i) = frmComissoesPremios.DsFinanceito.agrupado_vendedor.Rows(wn_linhadev(frmComissoesPremios.GridView1))(i)
            Next
        End With

        ' The seller list is bound to the other form's table, so that form must still be loaded.
        VendedorBindingSource.DataSource = frmComissoesPremios.dsConsulta.Tables("vendedores")

        VGridControl1.RecordWidth = 180


    End Sub


    Private Sub navOcultar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navOcultar.LinkClicked
        With DsFinanceito.agrupado_vendedor.Rows(0)
            ' Each pair hides the grid row whose value is zero. No handler here makes rows visible
            ' again.
            VGridControl1.Rows.Item("rowpremio").Visible = (.Item("premio") <> 0)
            VGridControl1.Rows.Item("rowpremioe").Visible = (.Item("premioe") <> 0)

            VGridControl1.Rows.Item("rowppa").Visible = (.Item("ppa") <> 0)
            VGridControl1.Rows.Item("rowppae").Visible = (.Item("ppae") <> 0)

            VGridControl1.Rows.Item("rowptm").Visible = (.Item("ptm") <> 0)
            VGridControl1.Rows.Item("rowptme").Visible = (.Item("ptme") <> 0)

            VGridControl1.Rows.Item("rowppecas").Visible = (.Item("ppecas") <> 0)
            VGridControl1.Rows.Item("rowppecase").Visible = (.Item("ppecase") <> 0)

            VGridControl1.Rows.Item("rowpatende").Visible = (.Item("patende") <> 0)
            VGridControl1.Rows.Item("rowpatendee").Visible = (.Item("patendee") <> 0)

            VGridControl1.Rows.Item("rowpponta").Visible = (.Item("pponta") <> 0)
            VGridControl1.Rows.Item("rowppontae").Visible = (.Item("ppontae") <> 0)
        End With
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        VGridControl1.ShowPrintPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
