''' <summary>
''' Edits one phone row held in the shared stFoneLinha, working with either column layout, and
''' reports a save through stFone.confirma. Load fills the fields from the row, or resets them when
''' stFone.operacao is "I". Confirm writes the fields back into that same row.
''' </summary>
Public Class frmCrediarioFone

    ' Customer phone rows hold "fone"/"codtipofone", supplier rows "telefone"/"codtipotelefone".
    Dim wc_fone As String

    Private Sub frmCrediarioFone_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The layout is read from the row's own table, so one form serves both. The type column
        ' name is built by prefixing "codtipo" to the chosen phone column.
        wc_fone = If(stFoneLinha.Table.Columns.Contains("telefone"), "telefone", "fone")
        spinTipo.Visible = stFone.mostrartipo
        If stFone.operacao = "I" Then
            spinTipo.Value = 1
            txtFone.Text = ""
            txtObs.Text = ""
        Else
            ' A null type on an existing row falls back to 1, the same default used for a new row.
            spinTipo.Value = If(IsDBNull(stFoneLinha.Item("codtipo" & wc_fone)), 1, stFoneLinha.Item("codtipo" & wc_fone))
            txtFone.Text = stFoneLinha.Item(wc_fone).ToString
            txtObs.Text = stFoneLinha.Item("obs").ToString
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        txtFone.Text = Trim(txtFone.Text)
        ' The length check runs after trimming. For example, " 1234567 " trims to 7 characters and
        ' is refused.
        If Len(txtFone.Text) < 8 Then
            mensagem("Atenção!", "Telefone inválido.")
            txtFone.Focus()
            Exit Sub
        End If
        ' Nothing is written to the caller's row before this point, so cancelling leaves it
        ' untouched.
        stFoneLinha.Item("codtipo" & wc_fone) = spinTipo.Value
        stFoneLinha.Item(wc_fone) = txtFone.Text
        stFoneLinha.Item("obs") = Trim(txtObs.Text)
        stFone.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
