''' <summary>
''' Splits an amount into installments and appends one row per installment to the tbTitulo table of
''' the calling form that wc_nomeform names, either frmProvisoesLancar or frmProvisoesLancarDuplo.
''' On load the dialog copies that form's amount and sets its defaults. Confirm checks the amount,
''' adds the rows with due dates from retorna_vencimento, then disposes the dialog. The period
''' option chooses monthly spacing or spacing by a fixed number of days, and the day count is
''' enabled only for the second choice.
''' </summary>
Public Class frmProvisoesLancarParcelamento

    Private Sub frmProvisoesLancarParcelamento_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any name other than "frmProvisoesLancarDuplo" reads frmProvisoesLancar's amount here. A
        ' negative amount becomes 0, so confirm then asks for a value.
        If If(wc_nomeform = "frmProvisoesLancarDuplo", frmProvisoesLancarDuplo.CalcEdit3.Value, frmProvisoesLancar.CalcEdit3.Value) < 0 Then
            CalcEdit3.Value = 0
        Else
            Select Case wc_nomeform
                Case "frmProvisoesLancar"
                    CalcEdit3.Value = frmProvisoesLancar.CalcEdit3.Value
                Case "frmProvisoesLancarDuplo"
                    CalcEdit3.Value = frmProvisoesLancarDuplo.CalcEdit3.Value
            End Select
        End If

        ' The defaults are: the first due date is today, numbering starts at 1, there is one
        ' installment, spacing is monthly, and the 30-day count stays disabled until the day
        ' option is chosen.
        DateEdit1.DateTime = Today

        SpinEdit2.Value = 1
        SpinEdit1.Value = 1

        optPeriodo.EditValue = 1

        spDias.Value = 30
        spDias.Enabled = False
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If CalcEdit3.Value = 0 Then
            mensagem("Atenção!", "Informe o valor para o lançamento.")
            Exit Sub
        End If

        If CalcEdit3.Value < 0 Then
            mensagem("Atenção!", "Valor não pode ser negativo.")
            Exit Sub
        End If

        Dim lc_data As Date = DateEdit1.EditValue

        ' Each pass adds a row and then edits the last row, so rows appear in installment order.
        For i As Integer = 1 To CInt(SpinEdit1.Value)

            Select Case wc_nomeform
                Case "frmProvisoesLancar"
                    frmProvisoesLancar.tbTitulo.Rows.Add()
                    With frmProvisoesLancar.tbTitulo.Rows(frmProvisoesLancar.tbTitulo.Rows.Count - 1)
                        .Item("codigo") = 0
                        .Item("cod_nota") = 0
                        ' The first installment keeps the chosen date as it is, and later ones are
                        ' offset from it.
                        If i = 1 Then
                            .Item("dtvencimento") = DateEdit1.EditValue
                        Else
                            .Item("dtvencimento") = retorna_vencimento(i)
                        End If

                        ' Each installment is the difference of the rounded running totals, so a total
                        ' of 100.00 in 3 installments gives 33.33, 33.34 and 33.33, which adds up to 100.00.
                        .Item("vloriginal") = Math.Round(CalcEdit3.Value * i / SpinEdit1.Value, 2) - Math.Round(CalcEdit3.Value * (i - 1) / SpinEdit1.Value, 2)
                        ' Numbering continues from SpinEdit2; for example, a start of 3 with 2
                        ' installments gives 3 and 4.
                        .Item("nparcela") = SpinEdit2.Value + (i - 1)
                    End With

                Case "frmProvisoesLancarDuplo"
                    frmProvisoesLancarDuplo.tbTitulo.Rows.Add()
                    With frmProvisoesLancarDuplo.tbTitulo.Rows(frmProvisoesLancarDuplo.tbTitulo.Rows.Count - 1)
                        .Item("codigo") = 0
                        .Item("cod_nota") = 0
                        If i = 1 Then
                            .Item("dtvencimento") = DateEdit1.EditValue
                        Else
                            .Item("dtvencimento") = retorna_vencimento(i)
                        End If

                        .Item("vloriginal") = Math.Round(CalcEdit3.Value * i / SpinEdit1.Value, 2) - Math.Round(CalcEdit3.Value * (i - 1) / SpinEdit1.Value, 2)
                        .Item("nparcela") = SpinEdit2.Value + (i - 1)
                    End With
            End Select


        Next

        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Offsets the base date by (installment − 1) periods. Option 1 adds months, so installment 3
    ''' from 15 Jan falls on 15 Mar. Option 10 adds that many times spDias days, so installment 3 at
    ''' 30 days adds 60. Any other option value returns the default Date.
    ''' </summary>
    Public Function retorna_vencimento(ByVal wn_parcela As Integer) As Date
        Dim lc_data As Date = DateEdit1.DateTime
        Dim ln_count As Integer

        Select Case optPeriodo.EditValue
            Case 1
                ln_count = wn_parcela - 1
                retorna_vencimento = lc_data.AddMonths(ln_count)
            Case 10
                ln_count = CInt((wn_parcela - 1) * spDias.Value)
                retorna_vencimento = lc_data.AddDays(ln_count)
        End Select

        Return retorna_vencimento
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub optPeriodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optPeriodo.SelectedIndexChanged
        ' Values below 10 (the monthly option) disable the day count; otherwise the day count is
        ' enabled and focused for entry.
        If optPeriodo.EditValue < 10 Then
            spDias.Enabled = False
        Else
            spDias.Enabled = True
            spDias.Focus()
        End If
    End Sub
End Class
