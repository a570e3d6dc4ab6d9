' Lets the user pick a message type and a discount for a coupon, using bounds and message types
' from the shared tables of frmCDESC_GerarCupom. A valid choice is written to stCashBack, then the
' form disposes itself. Cancel disposes without setting confirma.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports DevExpress.Utils
Public Class frmCDESC_EscolherMensagem

    Private wn_min As Integer = 0, wn_max As Integer = 0

    Private Sub frmCDESC_EscolherMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim wrl As DataRow

        ' The parameters table needs at least one row, and its cupommin and cupommax set the
        ' allowed discount range.
        wrl = frmCDESC_GerarCupom.dsTabelas.Tables("cb_parametros").Rows(0)

        wn_min = CType(wrl("cupommin"), Integer)
        wn_max = CType(wrl("cupommax"), Integer)

        wrl = Nothing

        CbtipomensagemBindingSource.DataSource = frmCDESC_GerarCupom.dsTabelas.Tables("cb_tipomensagem")

        ' Preselects the first message type's code, so that table must not be empty.
        cmbMensagem.EditValue = frmCDESC_GerarCupom.dsTabelas.Tables("cb_tipomensagem").Rows(0).Item("codigo")

        calDesconto.Value = 0

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        ' Zero is refused before the range check, even when wn_min is zero.
        If calDesconto.Value = 0 Then
            Rotinas.mensagem("Atenção!", "Informe o valor do desconto.")
        Else

            If calDesconto.Value < wn_min Then
                Rotinas.mensagem("Atenção!", "Desconto mínimo deve ser " + Format(wn_min, "n2") + ".")
            ElseIf calDesconto.Value > wn_max Then
                Rotinas.mensagem("Atenção!", "Desconto máximo deve ser " + Format(wn_max, "n2") + ".")
            Else
                stCashBack.confirma = True
                stCashBack.codigomensagem = CInt(cmbMensagem.EditValue)
                ' Convert.ToInt32 rounds a fractional decimal to the nearest even whole number,
                ' e.g. 8.5 becomes 8.
                stCashBack.percentualcupom = Convert.ToInt32(calDesconto.Value)
                Me.Dispose()
            End If

        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
