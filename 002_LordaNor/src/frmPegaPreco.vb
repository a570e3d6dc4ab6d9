''' <summary>
''' Prompts for a product price. On load it fixes the size, titles the window sale or cost price
''' according to stPegaPreco.nomeform, and zeroes the field. Confirm rejects zero with a message
''' quoting that title; otherwise it stores stPegaPreco.preco, sets confirma True and disposes.
''' Cancel sets confirma False and disposes.
''' </summary>
Public Class frmPegaPreco

    Private Sub frmPegaPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Size = New Point(267, 172)

        Select Case stPegaPreco.nomeform
            Case "frmConsultaPreco"
                Text = "Preço de Venda"

            Case "frmAlterarCusto"
                Text = "Preço de Custo"

        End Select
        CalcEdit1.Value = 0
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If CalcEdit1.EditValue = 0 Then
            Call mensagem("Atenção!", "Informe o " & Text & " do produto.")
            Exit Sub
        End If
        stPegaPreco.confirma = True
        stPegaPreco.preco = CalcEdit1.EditValue
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stPegaPreco.confirma = False
        Me.Dispose()
    End Sub
End Class
