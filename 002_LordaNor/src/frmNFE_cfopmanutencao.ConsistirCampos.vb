' Validates the CFOP maintenance form and copies the normal-regime observations into the Simples
' and excess-sublimit sections on request. consiste_campos checks the code, description and nature
' in that order and stops at the first failure, showing a message and focusing that control. The
' copy handlers act only after the user confirms.
Imports System.Windows.Forms

Partial Public Class frmNFE_cfopmanutencao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function consiste_campos() As Boolean

        ' Trimming writes back into the controls, so text of only spaces counts as empty below.
        txtDescricao.Text = Trim$(txtDescricao.Text)
        txtNatureza.Text = Trim$(txtNatureza.Text)

        ' Zero and negative codes are rejected; for example 5102 passes.
        If spCFOP.Value <= 0 Then
            Call mensagem("Atenção!", "Código da CFOP inválido.")
            spCFOP.Focus()
            consiste_campos = False
            Exit Function
        End If

        If txtDescricao.Text = "" Then
            Call mensagem("Atenção!", "Informe a Descrição da CFOP.")
            txtDescricao.Focus()
            consiste_campos = False
            Exit Function
        End If

        If txtNatureza.Text = "" Then
            Call mensagem("Atenção!", "Informe a Natureza da Operação.")
            txtNatureza.Focus()
            consiste_campos = False
            Exit Function
        End If


        ' Reached only when all three checks pass.
        consiste_campos = True

    End Function

    Private Sub GroupControl58_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl58.CustomButtonClick

        If Not confirma("Copiar", "Deseja usar as mesmas observações para o Regime Simples ?") Then
            Exit Sub
        End If


        ' Target texts are overwritten, not merged; declining the confirmation leaves them
        ' unchanged.
        txtObs1Simples.Text = txtObs1Normal.Text
        txtObs2Simples.Text = txtObs2Normal.Text
        txtObs3Simples.Text = txtObs3Normal.Text
        txtObs4Simples.Text = txtObs4Normal.Text

        optIBPTSimples.EditValue = optIBPTNormal.EditValue


    End Sub

    Private Sub GroupControl5_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl5.CustomButtonClick


        If Not confirma("Copiar", "Deseja usar as mesmas observações para o Regime Simples - Excesso Sublimite ?") Then
            Exit Sub
        End If


        txtObs1Sub.Text = txtObs1Normal.Text
        txtObs2Sub.Text = txtObs2Normal.Text
        txtObs3Sub.Text = txtObs3Normal.Text
        txtObs4Sub.Text = txtObs4Normal.Text

        optIBPTSub.EditValue = optIBPTNormal.EditValue

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Closes the form without validating or saving.
        Me.Dispose()
    End Sub
End Class
