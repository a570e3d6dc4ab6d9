''' <summary>
''' Shows the supplier table held by frmNotas in a grid so the user can pick one row. Selecting a
''' row copies its code and fantasia into stFornecedor, sets confirma and closes the form. Leaving
''' closes the form without touching stFornecedor.
''' </summary>
Public Class frmSelecionaFornecedorXML
    Private Sub frmSelecionaFornecedorXML_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FornecedorXMLBindingSource.DataSource = frmNotas.tbBuscaFornecedor
    End Sub
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' If linha_valida reports false, the form stays open and stFornecedor is left unchanged.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The row is read from the same table that the grid is bound to on load.
        With frmNotas.tbBuscaFornecedor.Rows(wn_linhadev(GridView1))
            stFornecedor.confirma = True
            stFornecedor.codigo = .Item("cod_fornecedor")
            stFornecedor.fantasia = .Item("fantasia")
        End With

        Dispose()
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Unlike the select path, this does not set confirma.
        Dispose()
    End Sub
End Class
