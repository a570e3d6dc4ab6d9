''' <summary>
''' Lets the user enter a markup multiplier and returns the resulting sale price to the form named
''' by the shared wc_nomeform value. On load it takes that form's cost, previews cost times markup
''' as the editor changes, and on confirm writes price and markup back to the caller before
''' disposing; the other button disposes without writing back.
''' </summary>
Public Class frmInformarMarkup
    Private wn_custo As Single = 0
    Private wn_venda As Single = 0
    Private Sub frmInformarMarkup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Starting at zero keeps the sale price equal to the cost until a markup is entered.
        Me.calMarkup.Value = 0.0
        Select Case wc_nomeform
            Case "frmGradeLoja"
                With frmGradeLoja
                    wn_custo = .calcCusto.Value
                    wn_venda = wn_custo
                End With
            Case "frmCompraGradeLivre"
                With frmCompraGradeLivre
                    wn_custo = .calcCusto.Value
                    wn_venda = wn_custo
                End With
        End Select

        Me.lblCusto.Text = Format(wn_custo, "n2")
        Me.lblVenda.Text = Format(wn_venda, "n2")
    End Sub

    Private Sub calMarkup_EditValueChanged(sender As Object, e As EventArgs) Handles calMarkup.EditValueChanged
        ' The markup multiplies the cost, so a cost of 10.00 with 1.5 gives 15.00.
        wn_venda = wn_custo * Me.calMarkup.Value
        wn_venda = Math.Round(wn_venda, 2)
        Me.lblVenda.Text = Format(wn_venda, "n2")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Recomputed here from the editor's current value when a markup is set, so the price
        ' written back matches the markup the caller receives; otherwise it stays at the cost.
        If Me.calMarkup.Value <> 0 Then
            wn_venda = wn_custo * Me.calMarkup.Value
            wn_venda = Math.Round(wn_venda, 2)
        End If
        ' Any other wc_nomeform value writes nothing back.
        Select Case wc_nomeform
            Case "frmGradeLoja"
                With frmGradeLoja
                    .calcVenda.Value = wn_venda
                    .lblMarkup.Text = Format(Me.calMarkup.Value, "n2")
                End With
            Case "frmCompraGradeLivre"
                With frmCompraGradeLivre
                    .calcVenda.Value = wn_venda
                    .lblMarkup.Text = Format(Me.calMarkup.Value, "n2")
                End With
        End Select
        Me.Dispose()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Dispose()
    End Sub
End Class
