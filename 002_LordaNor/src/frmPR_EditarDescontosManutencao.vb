''' <summary>
''' Dialog for adding or editing one discount row in the pr_itens table of the shared dataset
''' frmPR_EditarDescontos.dsPromo. On load, stPromocao.operacao "I" starts a new entry that defaults
''' to the first brand and category. Any other value fills the controls from the row selected in
''' GridView1. Each option group uses "E" for a specific brand or category and "Q" for none, which
''' is stored as DBNull. Saving validates the discount, writes the row, commits it with
''' AcceptChanges and disposes the form. The dataset must already hold marca, categoria and
''' pr_itens.
''' </summary>
Public Class frmPR_EditarDescontosManutencao
    Private Sub frmPR_EditarDescontosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MarcaBindingSource.DataSource = frmPR_EditarDescontos.dsPromo.Tables("marca")
        CategoriaBindingSource.DataSource = frmPR_EditarDescontos.dsPromo.Tables("categoria")

        If stPromocao.operacao = "I" Then
            optMarca.EditValue = "E"
            cmbMarca.Enabled = True
            ' Rows(0) requires the marca table to have at least one row, and the same holds for
            ' categoria below.
            cmbMarca.EditValue = frmPR_EditarDescontos.dsPromo.Tables("marca").Rows(0).Item("codigo")
            optCategoria.EditValue = "E"
            cmbCategoria.Enabled = True
            cmbCategoria.EditValue = frmPR_EditarDescontos.dsPromo.Tables("categoria").Rows(0).Item("codigo")
            calDesconto.Value = 0
        Else
            ' The grid row index from wn_linhadev is used directly as the position in pr_itens, so
            ' grid order must match table order for the right row to load.
            With frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows(wn_linhadev(frmPR_EditarDescontos.GridView1))
                ' A null brand maps to "Q". The combo is disabled but still gets the first code so
                ' it shows a valid value, and saving ignores it.
                If IsDBNull(.Item("cod_marca")) Then
                    optMarca.EditValue = "Q"
                    cmbMarca.Enabled = False
                    cmbMarca.EditValue = frmPR_EditarDescontos.dsPromo.Tables("marca").Rows(0).Item("codigo")
                Else
                    optMarca.EditValue = "E"
                    cmbMarca.Enabled = True
                    cmbMarca.EditValue = .Item("cod_marca")
                End If
                If IsDBNull(.Item("cod_categoria")) Then
                    optCategoria.EditValue = "Q"
                    cmbCategoria.Enabled = False
                    cmbCategoria.EditValue = frmPR_EditarDescontos.dsPromo.Tables("categoria").Rows(0).Item("codigo")
                Else
                    optCategoria.EditValue = "E"
                    cmbCategoria.Enabled = True
                    cmbCategoria.EditValue = .Item("cod_categoria")
                End If

                calDesconto.Value = .Item("desconto")
            End With
        End If

    End Sub

    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        ' Only toggles the combo. Its value stays as it was and is not saved while "Q" is
        ' selected.
        If optMarca.EditValue = "Q" Then
            cmbMarca.Enabled = False
        Else
            cmbMarca.Enabled = True
        End If
    End Sub
    Private Sub optCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optCategoria.SelectedIndexChanged
        If optCategoria.EditValue = "Q" Then
            cmbCategoria.Enabled = False
        Else
            cmbCategoria.Enabled = True
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Accepted range is 0 to 99.99 inclusive. For example, 100 is rejected and 99.99 passes.
        If calDesconto.Value < 0 Or calDesconto.Value > 99.99 Then
            mensagem("Atenção!", "Desconto inválido.")
            Exit Sub
        End If
        If calDesconto.Value = 0 Then
            If Not confirma("Desconto", "Deseja desconto ZERO ?") Then Exit Sub
        End If

        Dim ordem As Integer = 0, indx As Integer = 0

        If stPromocao.operacao = "I" Then
            ' The order is computed before the blank row is added, so the scan never reads that
            ' row's empty ordem.
            ordem = retorna_ordem()
            frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows.Add()
            ' Rows.Add appends, so the new row is the last one.
            indx = frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows.Count - 1
        Else
            ordem = frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows(wn_linhadev(frmPR_EditarDescontos.GridView1)).Item("ordem")
            indx = wn_linhadev(frmPR_EditarDescontos.GridView1)
        End If

        With frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows(indx)
            .Item("cod_marca") = IIf(optMarca.EditValue = "E", cmbMarca.EditValue, DBNull.Value)
            .Item("cod_categoria") = IIf(optCategoria.EditValue = "E", cmbCategoria.EditValue, DBNull.Value)
            .Item("desconto") = calDesconto.Value
            .Item("ordem") = ordem
        End With

        ' Commits the change so the row is no longer marked as added or modified.
        frmPR_EditarDescontos.dsPromo.Tables("pr_itens").AcceptChanges()

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the highest ordem plus one. For example, orders 1, 4, 2 give 5, and an empty table
    ''' gives 1.
    ''' </summary>
    Public Function retorna_ordem() As Integer
        retorna_ordem = 0
        For x = 0 To frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows.Count - 1
            With frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows(x)
                If .Item("ordem") > retorna_ordem Then retorna_ordem = .Item("ordem")
            End With
        Next
        retorna_ordem = retorna_ordem + 1
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Unsaved input is discarded only after the user confirms.
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            Me.Dispose()
        End If
    End Sub
End Class
