''' <summary>
''' Replaces one ICMS, PIS or COFINS value with another across every row of
''' frmNFE_AjusteImpostos.tbImpostos. On load, both the old and new inputs take the values of the
''' row selected in GridView3; confirming rewrites matching values in all rows, then commits the
''' changes and closes the form.
''' </summary>
Public Class frmNFE_AjusteImpostosTrocarValor

    Private Sub frmNFE_AjusteImpostosTrocarValor_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Both inputs of each pair start equal, so any tax the user leaves unchanged is skipped on
        ' confirm.
        With frmNFE_AjusteImpostos.tbImpostos.Rows(Rotinas.wn_linhadev(frmNFE_AjusteImpostos.GridView3))

            calICMS1.Value = .Item("p_icms_valor")
            calPIS1.Value = .Item("p_pis_valor")
            calCOFINS1.Value = .Item("p_cofins_valor")

            calICMS2.Value = .Item("p_icms_valor")
            calPIS2.Value = .Item("p_pis_valor")
            calCOFINS2.Value = .Item("p_cofins_valor")

        End With

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim iL As Integer

        For iL = 0 To frmNFE_AjusteImpostos.tbImpostos.Rows.Count - 1

            With frmNFE_AjusteImpostos.tbImpostos.Rows(iL)

                ' Only exact matches change: with ICMS 12 changed to 18, a row holding 12 becomes
                ' 18, while one holding 7 stays.
                If calICMS1.Value <> calICMS2.Value Then
                    If .Item("p_icms_valor") = calICMS1.Value Then
                        .Item("p_icms_valor") = calICMS2.Value
                    End If
                End If

                If calPIS1.Value <> calPIS2.Value Then
                    If .Item("p_pis_valor") = calPIS1.Value Then
                        .Item("p_pis_valor") = calPIS2.Value
                    End If
                End If

                If calCOFINS1.Value <> calCOFINS2.Value Then
                    If .Item("p_cofins_valor") = calCOFINS1.Value Then
                        .Item("p_cofins_valor") = calCOFINS2.Value
                    End If
                End If

            End With

        Next

        ' Marks the rewritten rows as unchanged, so the table's row states no longer flag them as
        ' modified.
        frmNFE_AjusteImpostos.tbImpostos.AcceptChanges()

        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
