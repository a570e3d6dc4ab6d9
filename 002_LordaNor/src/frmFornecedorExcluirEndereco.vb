''' <summary>
''' Shows the addresses of the supplier held in stFornecedor and deletes the one selected in the
''' grid. On load it fills tbEndereco, either directly when wc_tipoacesso is "D" or through the web
''' service otherwise, then binds it to the grid. If loading fails, the form disposes itself.
''' </summary>
Public Class frmFornecedorExcluirEndereco
    Dim tbEndereco As New DataTable

    Private Sub frmFornecedorExcluirEndereco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblFornecedor.Text = stFornecedor.fantasia
        If carrega_dataset() = False Then
            Me.Dispose()
            Return
        End If

    End Sub
    Function carrega_dataset() As Boolean
        tbEndereco.Rows.Clear()
        Try
            Call exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbEndereco = carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stFornecedor.codigo)
            Else
                Dim wsServer As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsServer = criar_obj_web(0)
                tbEndereco = wsServer.carrega_cadastro_padrao_int(wn_wregcliente, "fornecedor_endereco", "chave", "cod_fornecedor", stFornecedor.codigo)
            End If
            Call fechar_aguardando()
            ' When tb_Vazia reports an empty result, it is treated as a load failure, so Load
            ' disposes the form.
            If tb_Vazia(tbEndereco) = True Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            FornecedorenderecoBindingSource.DataSource = tbEndereco

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, because an exception raised while fetching
            ' skips the earlier close.
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView4) = False Then
            Return
        End If
        ' Passes the same tbEndereco that is bound to the grid, together with the row index of the
        ' grid's selection.
        excluir_registro(tbEndereco, wn_linhadev(GridView4), "fornecedor_endereco", "chave", "linha1", GridView4, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
