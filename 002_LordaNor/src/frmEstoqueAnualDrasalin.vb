' Shows one store's stock for a chosen year, one row per product with its brand, model, category,
' colour, size, NCM, quantity, unit cost and quantity times cost. On load the form restores the
' saved grid layout, fills the year list and loads the active stores, and it disposes itself if
' the store load fails. The query button builds a SELECT from descriptor tables and runs it either
' by direct call or through the web service client, depending on wc_tipoacesso. The result is
' bound to the grid, which can be printed and whose layout can be saved or deleted under the
' form's name.
Imports DevExpress.XtraGrid.Views.Base

Public Class frmEstoqueAnualDrasalin

    Dim tbLoja As New DataTable
    Dim tbConsulta As New DataTable

    Private Sub frmEstoqueAnualDrasalin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregar_layout_grid(Me.GridView1, Me.Name)
        cmbAno.Properties.Items.Clear()
        ' x runs from -1 to 6, so if today is year Y the list reads Y+1, Y, Y-1 and so on down to
        ' Y-6, each padded to four digits.
        For x = -1 To 6
            cmbAno.Properties.Items.Add(strzeron(Today.AddYears(x * (-1)).Year, 4))
        Next
        ' The default uses the same padding, so it matches an entry in the list.
        cmbAno.EditValue = strzeron(Today.Year, 4)

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a non-empty store table has been bound and a first store selected, so
    ''' the query always has a store code.
    ''' </summary>
    Function carregar_dataset() As Boolean
        tbLoja.Rows.Clear()

        Try

            exibir_aguardando()

            ' "D" calls the data function directly. Any other value sends the same request through
            ' the web service client from criar_obj_web(0), which replaces the client built on the
            ' line before.
            If wc_tipoacesso = "D" Then
                tbLoja = dsCadastros_loja_resumo_ativas(wn_wregcliente)
            Else
                Dim x = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tbLoja = x.dsCadastros_loja_resumo_ativas(wn_wregcliente)
            End If

            ' The wait indicator is closed before any error message is shown. The Catch block
            ' closes it too.
            fechar_aguardando()

            If tb_Vazia(tbLoja) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            LojaBindingSource.DataSource = tbLoja
            ' Selecting the first row gives LookUpEdit2 a value that the CInt conversion in the
            ' query can read.
            LookUpEdit2.EditValue = tbLoja.Rows(0)("codigo")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Clearing the rows empties the table still bound to the grid, so a failed query leaves
        ' the grid blank.
        tbConsulta.Rows.Clear()

        Dim ctabelas As New DataTable("tabelas")
        Dim ccampos As New DataTable("campos")
        Dim cjoin As New DataTable("join")
        Dim cwhere As New DataTable("where")
        Dim corder As New DataTable("order")
        Dim cgroup As New DataTable("group")

        ' The six tables start empty and are filled by the insert calls below before the query
        ' runs.
        tabelas_SELECT_criar(ctabelas, ccampos, cjoin, cwhere, corder, cgroup)

        tabelas_SELECT_inserirtabela(ctabelas, "drasalin_estoque", "drasalin_estoque", 0)
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "cor_aux")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "ncm")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "qtd")
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "modelo_cor.precocusto")
        ' The value is computed per row, so a quantity of 3 at a cost of 10 gives 30.
        tabelas_SELECT_inserircampos(ccampos, "drasalin_estoque", "qtd * modelo_cor.precocusto as valor")

        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join produto on drasalin_estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        tabelas_SELECT_inserirjoin(cjoin, "drasalin_estoque", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")

        ' Both filters use equality on integers. The padded year text and the lookup's code are
        ' converted with CInt.
        tabelas_SELECT_inserirwhere(cwhere, "drasalin_estoque", "drasalin_estoque.ano", "Int", CInt(cmbAno.EditValue), Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(cwhere, "drasalin_estoque", "drasalin_estoque.cod_loja", "Int", CInt(LookUpEdit2.EditValue), Today, "", 0, False, "=")

        tabelas_SELECT_inserirorder(corder, "drasalin_estoque", "modelo.descricao")

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tbConsulta = select_tabelas_padrao_unica(wn_wregcliente, ctabelas, ccampos, cwhere, cjoin, corder, cgroup)
            Else
                Dim x = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tbConsulta = x.select_tabelas_padrao_unica(wn_wregcliente, ctabelas, ccampos, cwhere, cjoin, corder, cgroup)
            End If

            fechar_aguardando()

            ' On an empty result the binding is not replaced, so the grid keeps the cleared table.
            If tb_Vazia(tbConsulta) Then
                erro_comum("Não foi possível processar consulta.")
                Exit Sub
            End If

            EstoquefinalromaoBindingSource.DataSource = tbConsulta

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        Me.GridView1.ShowPrintPreview()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under Me.Name, the same key that carregar_layout_grid reads on
        ' load.
        salvar_layout_grid(Me.GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
