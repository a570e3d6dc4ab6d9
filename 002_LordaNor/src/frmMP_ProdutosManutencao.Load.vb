' Sets up the product maintenance form on load by resetting the photo-link table and loading data,
' then either starts empty fields for insertion or fills existing data and decides whether saving
' is allowed.
Partial Public Class frmMP_ProdutosManutencao
    Inherits System.Windows.Forms.Form

    Private Sub frmMP_ProdutosManutencao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The column is added only once, so reloading does not duplicate it.
        If tbLinksPai.Columns.Count = 0 Then
            tbLinksPai.Columns.Add("linkfoto", GetType(System.String))
        End If
        tbLinksPai.Rows.Clear()

        ' If loading fails, the form is disposed and setup stops.
        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If stMarketPlace.operacao = "I" Then
            'DESCRIÇÃO DO ANUNCIO
            fraAnuncio.Text = "Descrição (0)"
            navSalvar.Enabled = True
            inicializar_campos()
        Else

            Select Case stMarketPlace.nomeform
                Case "frmMP_Produtos"
                    ' The selected grid row's bloqueioeditar flag disables saving.
                    If frmMP_Produtos.tbMPModelo.Rows(wn_linhadev(frmMP_Produtos.GridView1))("bloqueioeditar") = True Then
                        navSalvar.Enabled = False
                    Else
                        navSalvar.Enabled = True
                    End If
                Case "frmMP_Produtos_Modelo"

            End Select

            ' The counter shows the trimmed length, so "  abc " gives "Descrição (3)".
            preencher_campos()
            'DESCRIÇÃO DO ANUNCIO
            fraAnuncio.Text = "Descrição (" & Len(Trim(txtDescricao.Text)) & ")"
        End If
    End Sub

End Class
