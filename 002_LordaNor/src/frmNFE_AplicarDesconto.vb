''' <summary>
''' Dialog that takes a discount percentage and lowers the precobruto of every row in frmNFE_Nota's
''' item table by it, rounded to two decimals, then closes itself.
''' </summary>
Public Class frmNFE_AplicarDesconto
    Private Sub frmNFE_AplicarDesconto_Load(sender As Object, e As EventArgs) Handles Me.Load
        CalcEdit1.Value = 0
    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Only values strictly between 0 and 100 pass, so no price can become zero or negative.
        If CalcEdit1.EditValue <= 0 Or CalcEdit1.EditValue >= 100 Then
            Rotinas.mensagem("Atenção!", "% de Desconto Inválido.")
        Else
            Dim p As Integer
            For p = 0 To frmNFE_Nota.DsNFE.nfe_itens.Rows.Count - 1
                With frmNFE_Nota.DsNFE.nfe_itens.Rows(p)
                    ' Example: 50.00 at 10% becomes 45.00.
                    .Item("precobruto") = Math.Round((.Item("precobruto") * (100 - CalcEdit1.EditValue)) / 100, 2)
                End With
            Next
            ' The new prices become the rows' original values, so they are no longer flagged as
            ' pending edits.
            frmNFE_Nota.DsNFE.nfe_itens.AcceptChanges()
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
