''' <summary>
''' Collects a starting, final and single price and, on confirmation, writes them into the shared
''' stPromocao structure with confirmapreco set to True before the form disposes itself. Cancelling
''' disposes the form without touching stPromocao.
''' </summary>
Public Class frmPR_PrecoDePor
    ''' <summary>
    ''' Starts all three prices at zero, which passes the confirm checks, so confirming without
    ''' edits stores zeros.
    ''' </summary>
    Private Sub frmPR_InformarPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '===============================================================================
        '****   Inicializando  Variáveis             ****
        '===============================================================================
        calInicio.Value = 0.00
        calFinal.Value = 0.00
        calUnico.Value = 0.00
    End Sub

    ''' <summary>
    ''' Checks run in the order start, final, single and stop at the first negative value, focusing
    ''' that field; zero passes, and start is never compared with final.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        '===============================================================================
        '****   Confirma Informe dos Preços          ****
        '===============================================================================
        If calInicio.Value < 0.00 Then
            Call mensagem("Atenção!", "Preço Inicial inválido.")
            calInicio.Focus()
            Exit Sub
        End If

        If calFinal.Value < 0.00 Then
            Call mensagem("Atenção!", "Preço Final inválido.")
            calFinal.Focus()
            Exit Sub
        End If

        If calUnico.Value < 0.00 Then
            Call mensagem("Atenção!", "Preço Único inválido.")
            calUnico.Focus()
            Exit Sub
        End If

        ' Copying happens only after all checks pass, so stPromocao is never partly updated.
        stPromocao.precoinicial = calInicio.Value
        stPromocao.precofinal = calFinal.Value
        stPromocao.precounico = calUnico.Value
        stPromocao.confirmapreco = True

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Leaves stPromocao, including confirmapreco, exactly as it was.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        '===============================================================================
        '****   Cancela Informe dos Preços           ****
        '===============================================================================

        Me.Dispose()
    End Sub
End Class
