' Reacts to two radio-group changes on this form. A change in RadioGroup6 only hands off to
' acertar_radio. A change in optAtacadoUsar enables the minimum-quantity, minimum-value and
' discount editors together when its EditValue is True, and disables all three otherwise.
Partial Public Class frmLojasManutencao
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub RadioGroup6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup6.SelectedIndexChanged
        acertar_radio()
    End Sub

    Private Sub optAtacadoUsar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optAtacadoUsar.SelectedIndexChanged
        If optAtacadoUsar.EditValue = True Then
            spAtacadoQtdMinimo.Enabled = True
            calAtacadoVLMinimo.Enabled = True
            optAtacadoDesconto.Enabled = True
        Else
            spAtacadoQtdMinimo.Enabled = False
            calAtacadoVLMinimo.Enabled = False
            optAtacadoDesconto.Enabled = False
        End If
    End Sub

End Class
