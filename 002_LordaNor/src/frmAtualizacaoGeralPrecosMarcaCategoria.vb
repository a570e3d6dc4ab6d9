''' <summary>
''' This form lets the user add products to the price-update list of frmAtualizacaoGeralPrecos,
''' filtered by one brand and/or one category, or by all of them. Load fills the two lookups from
''' that form's dsTabelas, and the option groups switch each lookup on or off. The add button builds
''' a SELECT from six helper tables, runs it through the local or web service, and appends each
''' model-colour row that is not already in DsProduto.alteracao_preco. The form closes itself only
''' when rows were returned.
''' </summary>
Public Class frmAtualizacaoGeralPrecosMarcaCategoria
    Private Sub frmAtualizacaoGeralPrecosMarcaCategoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both binding sources point straight at the parent form's tables, so that form's
        ' dsTabelas must already hold "marca" and "categoria" before this form loads.
        MarcaBindingSource.DataSource = frmAtualizacaoGeralPrecos.dsTabelas.Tables("marca")
        CategoriaBindingSource.DataSource = frmAtualizacaoGeralPrecos.dsTabelas.Tables("categoria")

        ' "E" filters by the chosen brand and "Q" takes all brands, so the form opens filtering by
        ' the first brand.
        optMarca.EditValue = "E"
        cmbMarca.Enabled = True
        ' Rows(0) is read only when the brand table has at least one row; an empty table leaves
        ' the lookup without a value.
        If frmAtualizacaoGeralPrecos.dsTabelas.Tables("marca").Rows.Count > 0 Then cmbMarca.EditValue = frmAtualizacaoGeralPrecos.dsTabelas.Tables("marca").Rows(0)("codigo")

        optCategoria.EditValue = "E"
        cmbCategoria.Enabled = True
        If frmAtualizacaoGeralPrecos.dsTabelas.Tables("categoria").Rows.Count > 0 Then cmbCategoria.EditValue = frmAtualizacaoGeralPrecos.dsTabelas.Tables("categoria").Rows(0)("codigo")

    End Sub
    Private Sub optMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optMarca.SelectedIndexChanged
        ' Only "Q" disables the lookup, and any other value enables it. A disabled lookup keeps
        ' its value, but the add button ignores it because the brand filter is added only for "E".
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
        ' Cancelling here leaves the list untouched.
        If confirma("Incluir", "Confirma inclusão dos produtos na lista ?") = False Then Exit Sub

        Dim dados As New DataTable

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")

        ' The six tables describe the query piece by piece. They are prepared together before any
        ' entry is inserted, and later sent whole to the service.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "modelo", "modelo", 0)

        ' Each alias must match a column of alteracao_preco, because the copy loop reads the
        ' result by these exact names.
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.codigo as cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.codigo as cod_modelo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_marca")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_grupo")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_genero")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo.cod_categoria")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.precovendainicial")
        tabelas_SELECT_inserircampos(campos, "modelo", "modelo_cor.precoparcelado")
        ' The current markup is sale price divided by cost, rounded to two places. For example,
        ' 150 / 100 gives 1.5. A zero cost yields 0 instead of dividing by zero.
        tabelas_SELECT_inserircampos(campos, "modelo", "case when modelo_cor.precocusto=0 then 0 else round(modelo_cor.precovenda/modelo_cor.precocusto,2) end as markupatual")
        ' These constant columns make every added row start with zero new markup, discount and
        ' prices, ready to be filled in the parent form.
        tabelas_SELECT_inserircampos(campos, "modelo", "cast(0 as decimal) as markupnovo")
        tabelas_SELECT_inserircampos(campos, "modelo", "cast(0 as decimal) as desconto")
        tabelas_SELECT_inserircampos(campos, "modelo", "cast(0 as decimal) as precocalculado")
        tabelas_SELECT_inserircampos(campos, "modelo", "cast(0 as decimal) as preconovo")

        ' The inner join returns one row per colour variant, and a model with no variants is left
        ' out.
        tabelas_SELECT_inserirjoin(join, "modelo", "inner join modelo_cor on modelo.codigo = modelo_cor.cod_modelo")


        ' When both options are "Q", no filter is added and every model-colour row is fetched.
        If optMarca.EditValue = "E" Then
            tabelas_SELECT_inserirwhere(where, "modelo", "modelo.cod_marca", "Int", CInt(cmbMarca.EditValue), Today, "", 0, False, "=")
        End If
        If optCategoria.EditValue = "E" Then
            tabelas_SELECT_inserirwhere(where, "modelo", "modelo.cod_categoria", "Int", CInt(cmbCategoria.EditValue), Today, "", 0, False, "=")
        End If

        Dim ok As Boolean = True
        Try
            exibir_aguardando()
            ' An access type of "D" uses the local service object; any other value goes through a
            ' web client built by criar_obj_web.
            If wc_tipoacesso = "D" Then
                dados = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws1 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws1 = criar_obj_web(0)
                dados = ws1.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            ' An empty result adds nothing, shows an error and keeps the form open so the filters
            ' can be changed.
            If tb_Vazia(dados) = True Then
                ok = False
            End If

            If ok Then

                Dim L, PV As Integer
                Dim existe As Boolean

                For L = 0 To dados.Rows.Count - 1  'para cada produto selecionado pela busca

                    existe = False

                    ' The scan also covers rows added earlier in this same loop, so a code
                    ' repeated within the result is added only once.
                    For PV = 0 To frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1
                        With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(PV)
                            If .Item("cod_modelocor") = dados.Rows(L)("cod_modelocor") Then
                                existe = True 'o produto já está na lista 
                            End If
                        End With
                    Next

                    If existe = False Then
                        ' Rows.Add() with no values appends a blank row, which is then filled as
                        ' the last row of the table.
                        frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Add()
                        With frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows(frmAtualizacaoGeralPrecos.DsProduto.alteracao_preco.Rows.Count - 1)
                            .Item("cod_modelocor") = dados.Rows(L)("cod_modelocor")
                            .Item("cod_modelo") = dados.Rows(L)("cod_modelo")
                            .Item("descricao") = dados.Rows(L)("descricao")
                            .Item("cod_marca") = dados.Rows(L)("cod_marca")
                            .Item("cod_grupo") = dados.Rows(L)("cod_grupo")
                            .Item("cod_genero") = dados.Rows(L)("cod_genero")
                            .Item("cod_categoria") = dados.Rows(L)("cod_categoria")
                            .Item("cor_aux") = dados.Rows(L)("cor_aux")
                            .Item("precovenda") = dados.Rows(L)("precovenda")
                            .Item("precocusto") = dados.Rows(L)("precocusto")
                            .Item("precovendainicial") = dados.Rows(L)("precovendainicial")
                            .Item("precoparcelado") = dados.Rows(L)("precoparcelado")
                            .Item("markupatual") = dados.Rows(L)("markupatual")
                            .Item("markupnovo") = dados.Rows(L)("markupnovo")
                            .Item("desconto") = dados.Rows(L)("desconto")
                            .Item("precocalculado") = dados.Rows(L)("precocalculado")
                            .Item("preconovo") = dados.Rows(L)("preconovo")
                        End With
                    End If

                Next
            End If


            ' The waiting indicator is closed before any message is shown, on both the success and
            ' the error path.
            fechar_aguardando()

            If ok = False Then
                erro_comum("Não foi possível incluir os produtos.")
                Exit Sub
            Else
                ' Disposing closes the form only after a non-empty result has been merged.
                Dispose()
            End If

        Catch ex As Exception
            fechar_aguardando()
            ' If an exception occurs partway through the copy loop, rows already appended stay in
            ' the list.
            erro_comum(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns one more than the highest "ordem" in frmPR_EditarDescontos's pr_itens table. For
    ''' orders 1, 4 and 2 it returns 5. Because the maximum starts at 0, an empty table or only
    ''' negative orders gives 1.
    ''' </summary>
    Function retorna_ordem() As Integer
        Dim maior As Integer = 0
        Dim L As Integer
        For L = 0 To frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows.Count - 1
            With frmPR_EditarDescontos.dsPromo.Tables("pr_itens").Rows(L)
                If .Item("ordem") > maior Then
                    maior = .Item("ordem")
                End If
            End With
        Next
        maior = maior + 1
        Return maior
    End Function
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Declining keeps the form open. Rows already merged by the add button are not undone
        ' here.
        If confirma("Sair", "Deseja sair sem salvar ?") Then
            Dispose()
        End If
    End Sub
End Class
