''' <summary>
''' Reads a gross amount from the calling form, applies a percentage discount the user types, shows
''' the resulting cost live and, on confirm, writes it into the caller's calcCusto. The shared
''' wc_nomeform picks frmGradeLoja or frmCompraGradeLivre as both source and target; any other value
''' leaves both amounts at zero and writes nothing back.
''' </summary>
Public Class frmInformarDesconto

    Private wn_bruto As Single = 0
    Private wn_custo As Single = 0

    Private Sub frmInformarMarkup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        calDesconto.Value = 0
        Select Case wc_nomeform
            Case "frmGradeLoja"
                With frmGradeLoja
                    wn_bruto = .calcBruto.Value
                    ' Cost starts equal to gross, matching the zero discount set above.
                    wn_custo = wn_bruto
                End With
            Case "frmCompraGradeLivre"
                With frmCompraGradeLivre
                    wn_bruto = .calcBruto.Value
                    wn_custo = wn_bruto
                End With
        End Select

        lblBruto.Text = Format(wn_bruto, "n2")
        lblCusto.Text = Format(wn_custo, "n2")

    End Sub

    Private Sub calDesconto_EditValueChanged(sender As Object, e As EventArgs) Handles calDesconto.EditValueChanged

        ' Example: gross 200 with discount 15 gives 200 × 0.85 = 170.00.
        wn_custo = wn_bruto * (1 - (calDesconto.Value / 100))
        wn_custo = Math.Round(wn_custo, 2)

        lblCusto.Text = Format(wn_custo, "n2")

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Recomputed here so the value written back doesn't depend on the change event having
        ' fired.
        wn_custo = wn_bruto * (1 - (calDesconto.Value / 100))
        wn_custo = Math.Round(wn_custo, 2)

        Select Case wc_nomeform
            Case "frmGradeLoja"
                With frmGradeLoja
                    .calcCusto.Value = wn_custo
                End With
            Case "frmCompraGradeLivre"
                With frmCompraGradeLivre
                    .calcCusto.Value = wn_custo
                End With
        End Select

        Me.Dispose()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Closes without touching the caller's cost.
        Me.Dispose()
    End Sub
End Class
