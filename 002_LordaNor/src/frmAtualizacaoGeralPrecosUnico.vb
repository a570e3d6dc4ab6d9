' Sets one price on every row of the alteracao_preco table held by frmAtualizacaoGeralPrecos and
' recomputes each row's markup and discount. The confirm button rejects zero, asks for
' confirmation, writes the rows and then disposes the form. With option 2 it only fills rows that
' have no new price yet.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Public Class frmAtualizacaoGeralPrecosUnico

    Private Sub frmAtualizacaoGeralPrecosUnico_Load(sender As Object, e As EventArgs) Handles Me.Load
        calValor.Value = 0
        ' Option 2 is the default, so rows already priced are kept unless the user picks another
        ' option.
        optTipoAltera.EditValue = 2


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If calValor.Value = 0 Then
            mensagem("Atenção!", "Informe Novo Preço.")
            Return
        End If


        If confirma("Definir", "Confirma Novo Preço ?") = False Then Return


        If definir_precos() Then
            Me.Dispose()
        End If

    End Sub

    Function definir_precos() As Boolean

        Dim wi As Integer
        Dim wlinhaOk As Boolean

        For wi = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1

            With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(wi)

                wlinhaOk = True

                ' Under option 2, rows whose preconovo is not zero are skipped; any other option
                ' overwrites every row.
                If optTipoAltera.EditValue = 2 Then

                    If .Item("preconovo") <> 0 Then

                        wlinhaOk = False

                    End If

                End If

                If wlinhaOk = True Then

                    .Item("precocalculado") = Math.Round(calValor.EditValue, 2)
                    .Item("preconovo") = Math.Round(calValor.EditValue, 2)

                    .Item("markupnovo") = retorna_markup(.Item("precocusto"), .Item("preconovo"))

                    .Item("desconto") = retorna_desconto(.Item("precovenda"), .Item("preconovo"))


                End If

            End With

        Next wi

        ' Always True, so the form closes after every run.
        Return True

    End Function
    ''' <summary>
    ''' Discount in percent of the current price. For example, 50 to 40 gives 40/50 = 0.8, then 80,
    ''' then 20. A higher new price gives a negative value, and a zero current price gives 0.
    ''' </summary>
    Function retorna_desconto(wn_precoatual As Single, wn_novopreco As Single) As Single

        retorna_desconto = 0

        If wn_precoatual <> 0 Then

            retorna_desconto = wn_novopreco / wn_precoatual

            retorna_desconto = retorna_desconto * 100

            retorna_desconto = 100 - retorna_desconto

        End If

    End Function

    ''' <summary>
    ''' Markup as a ratio rounded to two places: cost 20 and sale 30 give 1.5. A zero cost gives 0.
    ''' </summary>
    Function retorna_markup(wn_custo As Single, wn_venda As Single) As Single

        retorna_markup = 0

        If wn_custo <> 0 Then

            retorna_markup = wn_venda / wn_custo
            retorna_markup = Math.Round(retorna_markup, 2)

        End If

    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub
End Class
