''' <summary>
''' Lets the user pick a CNPJ from frmDefeitosFornecedor.tbCNPJ for the supplier in stFornecedor,
''' writing the chosen row's "chave" back to that form and setting confirma before closing.
''' </summary>
Public Class frmDefeitoEscolherCNPJ
    Private Sub frmDefeitoEscolherCNPJ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblFornecedor.Text = stFornecedor.fantasia

        FornecedorenderecoBindingSource.DataSource = frmDefeitosFornecedor.tbCNPJ

    End Sub
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView4) Then
            Exit Sub
        End If

        frmDefeitosFornecedor.wn_cnpjfornecedor = CInt(frmDefeitosFornecedor.tbCNPJ.Rows(wn_linhadev(GridView4))("chave"))

        ' Only set here; navSair closes without touching confirma, so callers can tell a pick from
        ' a cancel.
        stFornecedor.confirma = True
        Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub


End Class
