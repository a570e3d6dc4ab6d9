' Builds the Portuguese late-payment notice from the daily interest and fine rates held in
' dsTabelas, and lets a button dispose the form.
Imports DevExpress.XtraPrinting.Shape.Native
Partial Public Class frmCredOpcoesImpressao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function retorna_string_multa_juros() As String
        Dim vlJuros As String = ""
        Dim vlMulta As String = ""
        Dim SVREL As String = ""
        If dsTabelas.Tables("cred_faixajuros").Rows.Count = 0 Then
            vlJuros = "0"
        Else
            ' The first interest band's vjuros is divided by 30 to give a per-day rate, so 3
            ' becomes 0.10.
            vlJuros = Format(Math.Round(dsTabelas.Tables("cred_faixajuros").Rows(0)("vjuros") / 30, 2), "n2")
            vlJuros = Trim(vlJuros)
        End If
        vlMulta = Format(Math.Round(dsTabelas.Tables("cred_parametros").Rows(0)("vlmulta"), 2), "n2")
        vlMulta = Trim(vlMulta)
        ' Whole-number fines lose their decimals, so "2.00" becomes "2": the separator and both
        ' zeros are cut.
        If Mid(vlMulta, Len(vlMulta) - 1, 2) = "00" Then
            vlMulta = Mid(vlMulta, 1, Len(vlMulta) - 3)
        End If
        SVREL = "Em caso de atraso, incidirá Juros de " & vlJuros & "% ao dia e multa de " & vlMulta & "%, até a data do efetivo pagamento, além de despesas de cobrança e honorários advocatícios."
        Return SVREL
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
