''' <summary>
''' Dialog that gathers options for a shortages report and stores them in shared fields of
''' stProduto. On load it sets default selections, fills the store list and picks which orientation
''' option group to show from wn_registrocliente. Confirming copies the choices, sets faltasConfirma
''' to True and disposes the form, while cancelling disposes it without writing any option.
''' </summary>
Public Class frmProdutoFaltasOpcoes

    Private Sub frmProdutoFaltasOpcoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        optDetalhado.EditValue = 1
        optLoja.EditValue = 2
        optorienta.EditValue = 1
        optOrientaDrasalin.EditValue = 0
        optNegativo.EditValue = 1
        optEstoqueZero.EditValue = 1

        cmbLoja.Enabled = False

        LojaBindingSource.DataSource = frmModelos.dsTabelas.Tables("lojas")
        ' Preselects the first store's codigo, so the lojas table must hold at least one row.
        cmbLoja.EditValue = frmModelos.dsTabelas.Tables("lojas").Rows(0).Item("codigo")

        ' This client list must stay identical to the one in cmdConfirma_Click so the saved
        ' orientation comes from the visible group.
        Select Case wn_registrocliente
            Case 1234567, 2052490, 5001609
                optorienta.Visible = False
                optOrientaDrasalin.Visible = True

            Case Else
                optorienta.Visible = True
                optOrientaDrasalin.Visible = False
        End Select

    End Sub

    Private Sub optLoja_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optLoja.SelectedIndexChanged

        ' The store combo is enabled for any value other than 2, but cmdConfirma_Click reads it
        ' only when the value is 1.
        If optLoja.EditValue = 2 Then
            cmbLoja.Enabled = False
        Else
            cmbLoja.Enabled = True
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        stProduto.faltasCor = optDetalhado.EditValue
        ' Reset first so store values from an earlier confirmation don't persist when optLoja
        ' isn't 1.
        stProduto.faltasLoja = 0
        stProduto.faltasLojaFantasia = ""

        If optLoja.EditValue = 1 Then
            stProduto.faltasLoja = cmbLoja.EditValue
            stProduto.faltasLojaFantasia = cmbLoja.Text
        End If

        Select Case wn_registrocliente
            Case 1234567, 2052490, 5001609
                stProduto.faltasOrienta = optOrientaDrasalin.EditValue
            Case Else
                stProduto.faltasOrienta = optOrienta.EditValue
        End Select

        stProduto.faltasNegativo = optNegativo.EditValue
        stProduto.exibirestoquezerado = optEstoqueZero.EditValue
        stProduto.faltasConfirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
