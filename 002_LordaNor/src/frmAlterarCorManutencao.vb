''' <summary>
''' Edits one color description taken from the row selected in frmAlterarCor's grid, keeps its
''' trimmed starting text, and on confirm passes the new text back through stModeloCor only when it
''' differs.
''' </summary>
Public Class frmAlterarCorManutencao

    Private wc_corinicio As String

    Private Sub frmAlterarCorManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The length limit follows wl_corextendida: 100 characters when set, otherwise 20.
        If wl_corextendida = True Then
            txtDescricao.Properties.MaxLength = 100
        Else

            txtDescricao.Properties.MaxLength = 20
        End If

        With frmAlterarCor.tbmodelo_cor.Rows(wn_linhadev(frmAlterarCor.GridView1))
            txtDescricao.Text = Trim(.Item("cor_aux"))
            ' Baseline for the change test in cmdConfirma_Click.
            wc_corinicio = txtDescricao.Text

        End With

    End Sub
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Atenção!", "Informe a cor.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' Both sides are trimmed, so " Red " against "Red" counts as unchanged and confirma stays
        ' False.
        If wc_corinicio <> txtDescricao.Text Then
            stModeloCor.confirma = True
            stModeloCor.descr_cor = txtDescricao.Text
        Else
            stModeloCor.confirma = False
        End If
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
