''' <summary>
''' Lists job functions in a grid and lets the user add, edit, delete and print them. The table is
''' loaded directly when the access mode is "D" and through the web service otherwise, then bound to
''' the grid. Adding and editing set the shared flags wc_operacao and wl_confirma and open the
''' maintenance dialog. Rows whose vendedor flag is set are blocked from editing and deletion.
''' </summary>
Public Class frmFuncFuncoes
    Public tbFuncao As New DataTable  'sera acessado em outro form, nao pode ser variavel local

    Private Sub frmFuncFuncoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then
            ' A failed load closes the form instead of showing it with no data.
            Me.Dispose()
        End If
    End Sub

    Function carrega_dataset() As Boolean
        ' Clears the table that is still bound, so if the reload fails the grid is left empty.
        tbFuncao.Rows.Clear()

        Try
            exibir_aguardando()
            'carrega dataset 
            If wc_tipoacesso = "D" Then
                tbFuncao = carrega_cadastro_padrao(wn_wregcliente, "func_funcao", "descricao")
            Else
                Dim wss As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wss = criar_obj_web(0)
                tbFuncao = wss.carrega_cadastro_padrao(wn_wregcliente, "func_funcao", "descricao")
            End If

            fechar_aguardando()
            ' An empty result is treated as a failure, the same as an exception.
            If tb_Vazia(tbFuncao) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rebinding is required because tbFuncao now points to a new table object.
            FuncfuncaoBindingSource.DataSource = tbFuncao

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        wl_confirma = False
        frmFuncFuncoesManutencao.ShowDialog()
        ' The list is reloaded only when the dialog confirmed the inclusion.
        If wl_confirma Then
            carrega_dataset()
        End If
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        ' The selected grid row is mapped to its row in tbFuncao so its vendedor flag can be
        ' checked.
        Dim dr As DataRow = tbFuncao.Rows(wn_linhadev(GridView1))
        If dr.Item("vendedor") Then
            mensagem("Atenção!", "A função VENDEDOR não pode ser alterada")
            dr = Nothing
            Exit Sub
        End If : dr = Nothing

        wc_operacao = "A"
        frmFuncFuncoesManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        Dim dr As DataRow = tbFuncao.Rows(wn_linhadev(GridView1))
        If dr.Item("vendedor") Then
            mensagem("Atenção!", "A função VENDEDOR não pode ser excluída")
            dr = Nothing
            Exit Sub
        End If : dr = Nothing

        ' The same row mapping picks which record excluir_registro removes.
        excluir_registro(tbFuncao, wn_linhadev(GridView1), "func_funcao", "codigo", "descricao", GridView1, False)

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Cadastro de Funções", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
