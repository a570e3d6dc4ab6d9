''' <summary>
''' Edits the five cascading discount percentages stored as desc1 to desc5 on the first row of
''' frmPedidoCompra's "Pedcompra" table. Load copies the row into the five editors; the confirm
''' button validates them, writes them back only when something changed and sets wl_confirma to
''' report it; the cancel button sets wl_confirma False. Both buttons dispose the form, and every
''' rejected entry leaves it open.
''' </summary>
Public Class frmBonificacao
    Private Sub frmBonificacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
            CalcEdit1.Value = .Item("desc1")
            CalcEdit2.Value = .Item("desc2")
            CalcEdit3.Value = .Item("desc3")
            CalcEdit4.Value = .Item("desc4")
            CalcEdit5.Value = .Item("desc5")
        End With
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Any single value above 100 is rejected before the other checks run.
        If CalcEdit1.Value > 100 Or CalcEdit2.Value > 100 Or CalcEdit3.Value > 100 Or CalcEdit4.Value > 100 Or CalcEdit5.Value > 100 Then
            mensagem("Atenção!", "Bonificação não pode ser maior que 100%.")
        Else
            ' A 100 in the first slot is a full bonus, so the other four must be zero: 100, 5, 0,
            ' 0, 0 is rejected.
            If CalcEdit1.Value = 100 Then
                If CalcEdit2.Value <> 0 Or CalcEdit3.Value <> 0 Or CalcEdit4.Value <> 0 Or CalcEdit5.Value <> 0 Then
                    mensagem("Atenção!", "Bonificação não pode ser maior que 100%.")
                    Exit Sub
                End If
            End If
            ' A nonzero value may not follow a zero. For example, 10, 0, 5, 0, 0 passes this test
            ' but fails the next one (desc2 = 0, desc3 = 5).
            If CalcEdit1.Value = 0 And CalcEdit2.Value <> 0 Then
                mensagem("Atenção!", "Descontos devem ser informados na sequência correta.")
            ElseIf CalcEdit2.Value = 0 And CalcEdit3.Value <> 0 Then
                mensagem("Atenção!", "Descontos devem ser informados na sequência correta.")
            ElseIf CalcEdit3.Value = 0 And CalcEdit4.Value <> 0 Then
                mensagem("Atenção!", "Descontos devem ser informados na sequência correta.")
            ElseIf CalcEdit4.Value = 0 And CalcEdit5.Value <> 0 Then
                mensagem("Atenção!", "Descontos devem ser informados na sequência correta.")
            Else
                With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
                    ' If nothing changed, the row is left as it was and wl_confirma is False, yet
                    ' the form still closes.
                    If valida_descontos() = True Then
                        .Item("desc1") = CalcEdit1.Value
                        .Item("desc2") = CalcEdit2.Value
                        .Item("desc3") = CalcEdit3.Value
                        .Item("desc4") = CalcEdit4.Value
                        .Item("desc5") = CalcEdit5.Value
                        wl_confirma = True
                    Else
                        wl_confirma = False
                    End If
                End With
                Me.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when all five editors equal the stored row values, and True as soon as
    ''' any one differs.
    ''' </summary>
    Public Function valida_descontos() As Boolean
        valida_descontos = True
        With frmPedidoCompra.dsPedCompra.Tables("Pedcompra").Rows(0)
            If CalcEdit1.Value = .Item("desc1") Then
                If CalcEdit2.Value = .Item("desc2") Then
                    If CalcEdit3.Value = .Item("desc3") Then
                        If CalcEdit4.Value = .Item("desc4") Then
                            If CalcEdit5.Value = .Item("desc5") Then
                                Return False
                            End If
                        End If
                    End If
                End If
            End If
        End With
    End Function
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        wl_confirma = False
        Me.Dispose()
    End Sub
End Class
