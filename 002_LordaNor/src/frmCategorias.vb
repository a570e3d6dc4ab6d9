''' <summary>
''' Form that lists product categories in a grid, loading them together with a points-control
''' parameters table from either the local web service or the cloud SOAP client, chosen by
''' wc_tipoacesso. When stMarca.seleciona is set, only the select link is visible, and picking a row
''' writes its code and description into stMarca before closing. Otherwise it offers include, alter,
''' delete, print and a reset of every category's points. Include and alter open
''' frmCategoriasManutencao after setting wc_operacao to "I" or "A"; only include reloads, and only
''' when wl_confirma returns True.
''' </summary>
Public Class frmCategorias
    Public tbCategoria As New DataTable
    Public tbParametros As New DataTable

    Private Sub frmCategorias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed load closes the form at once, before any link visibility is set.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else
            navSelecionar.Visible = stMarca.seleciona
            navIncluir.Visible = Not stMarca.seleciona
            navAlterar.Visible = Not stMarca.seleciona
            navExcluir.Visible = Not stMarca.seleciona
            navImprimir.Visible = Not stMarca.seleciona
            navLimparTudo.Visible = Not stMarca.seleciona
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when both tables arrive non-empty; every failure path shows a message and
    ''' returns False.
    ''' </summary>
    Function carrega_dataset() As Boolean
        tbCategoria.Rows.Clear()
        tbParametros.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" uses the local web service; any other value goes through the cloud client.
            If wc_tipoacesso = "D" Then
                tbCategoria = WebServiceLocal.dsProduto_categoria(wn_wregcliente)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "controle_pontos", "codigo", "")
            Else
                Dim acessoNuvem As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                acessoNuvem = criar_obj_web(0)
                tbCategoria = acessoNuvem.dsProduto_categoria(wn_wregcliente)
                tbParametros = acessoNuvem.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "controle_pontos", "codigo", "")
            End If
            fechar_aguardando()
            ' Or evaluates both checks, so an empty parameters table aborts the load just like an
            ' empty category table.
            If tb_Vazia(tbCategoria) Or tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            Else
                ' The service calls replaced tbCategoria with a new table object, so the binding
                ' source must be pointed at it again.
                CategoriaBindingSource.DataSource = tbCategoria
            End If
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The index from wn_linhadev is used directly as a row position in tbCategoria.
        Dim dRow As DataRow = tbCategoria.Rows(wn_linhadev(GridView1))
        stMarca.codigo = dRow("codigo")
        stMarca.descricao = dRow("descricao")
        ' confirma tells the calling code that a category was actually chosen.
        stMarca.confirma = True
        dRow = Nothing
        Me.Dispose()
    End Sub
    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked
        wc_operacao = "I"
        ' Cleared first so that only a confirmation from the maintenance form triggers the reload.
        wl_confirma = False
        frmCategoriasManutencao.ShowDialog()
        If wl_confirma Then carrega_dataset()
    End Sub
    Private Sub navAlterar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        wc_operacao = "A"
        ' Unlike include, no reload follows this dialog.
        frmCategoriasManutencao.ShowDialog()
    End Sub
    Private Sub navExcluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluir.LinkClicked
        excluir_registro(tbCategoria, wn_linhadev(GridView1), "categoria", "codigo", "descricao", GridView1, False)
    End Sub
    Private Sub navLimparTudo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimparTudo.LinkClicked
        ' A valid selected row is required even though the reset affects all categories.
        If Not linha_valida(GridView1) Then Exit Sub
        If Not confirma("Limpar", "Confirma limpeza de pontos de TODAS AS CATEGORIAS ?") Then Exit Sub

        Dim tbTabelas As New DataTable("tabelas"), tbCampos As New DataTable("campos")
        tabelas_IUD_criar(tbTabelas, tbCampos)
        ' One update request on table categoria, carrying the single Int field pontos with value
        ' 0.
        tabelas_IUD_inserirtabela(tbTabelas, "update", "categoria", "", 0)
        tabelas_IUD_inserircampo(tbCampos, "categoria", "pontos", "Int", 0, Today, "", 0.0F, False)
        Dim wl_prosseguir As Boolean = True
        Dim tbDadosTabela As New DataTable

        Dim linha As Integer
        If wc_tipoacesso = "D" Then
            Try
                Try
                    exibir_aguardando()
                    tbDadosTabela = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    ' Any exception only clears the flag; the user message is shown after the
                    ' indicator closes.
                    wl_prosseguir = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        Else
            Try
                Try
                    exibir_aguardando()
                    Dim acessoNuvem As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                    acessoNuvem = criar_obj_web(0)
                    tbDadosTabela = acessoNuvem.atualizar_tabelas_padrao(wn_wregcliente, tbTabelas, tbCampos, "", "", 0)
                Catch ex As Exception
                    wl_prosseguir = False
                End Try
            Finally
                fechar_aguardando()
            End Try
        End If
        If Not wl_prosseguir Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        Else
            ' The first result row holds the success flag vf and, on failure, the server's
            ' mensagem.
            If tbDadosTabela.Rows(0)("vf") = False Then
                erro_comum(tbDadosTabela.Rows(0)("mensagem"))
            Else
                ' The server change is mirrored locally by zeroing pontos on every loaded row, and
                ' AcceptChanges then marks these edits as unchanged.
                For linha = 0 To tbCategoria.Rows.Count - 1
                    Dim dRow As DataRow = tbCategoria.Rows(linha)
                    dRow("pontos") = 0
                    dRow = Nothing
                Next
                tbCategoria.AcceptChanges()
            End If
        End If
    End Sub
    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Categorias", False)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing here leaves stMarca.confirma untouched.
        Me.Dispose()
    End Sub

End Class
