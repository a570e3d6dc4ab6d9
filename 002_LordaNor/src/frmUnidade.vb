''' <summary>
''' Form that lists units in a grid and offers links to include, edit, delete and exit. On load it
''' fills three tables, either through local loader functions or through a web service client
''' depending on wc_tipoacesso. If any table is empty or loading throws, the form disposes itself.
''' Include and edit open frmUnidadeManutencao after setting wc_operacao, and delete hands the
''' selected row to excluir_registro.
''' </summary>
Public Class frmUnidade

    Public tbUnidade As New DataTable
    Public tbParametros As New DataTable
    Dim tbStatus As New DataTable

    Private Sub frmUnidade_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_dataset() Then Dispose()
    End Sub

    Function carrega_dataset() As Boolean
        ' Rows are cleared first, though each branch then replaces the table objects with the ones
        ' returned.
        tbUnidade.Rows.Clear()
        tbParametros.Rows.Clear()
        tbStatus.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the local loaders. Any other value goes through the client returned by
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbUnidade = carrega_cadastro_padrao(wn_wregcliente, "unidade", "descricao")
                tbParametros = carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "produtofracionado", "codigo", "")
                tbStatus = carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)

                tbUnidade = ws.carrega_cadastro_padrao(wn_wregcliente, "unidade", "descricao")
                tbParametros = ws.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "produtofracionado", "codigo", "")
                tbStatus = ws.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
            End If

            fechar_aguardando()

            ' Or evaluates all three checks, and any single empty table fails the load.
            If tb_Vazia(tbUnidade) Or tb_Vazia(tbParametros) Or tb_Vazia(tbStatus) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Binding happens only after all three tables pass the check. tbParametros is checked
            ' but not bound here.
            UnidadeBindingSource.DataSource = tbUnidade
            StatusgeralBindingSource.DataSource = tbStatus
            Return True

        Catch ex As Exception
            ' Closing the wait indicator here keeps it from staying open when a load call throws.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' wl_confirma is reset before the dialog so a stale True cannot trigger a reload.
        wl_confirma = False
        frmUnidadeManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub

    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        ' linha_valida stops the edit when the grid has no valid row.
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        frmUnidadeManutencao.ShowDialog()
    End Sub

    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        excluir_registro(tbUnidade, wn_linhadev(GridView1), "unidade", "codigo", "descricao", GridView1, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
