' Lists the inventories whose date falls between two chosen days, each with its store, user,
' initial-inventory flag and summed quantity difference, and offers commands to create, view,
' print and delete them. filtrar_periodo describes a SELECT in six DataTables through the
' tabelas_SELECT_* helpers, runs it either on WebServiceLocal or on a SOAP client depending on
' wc_tipoacesso, and binds the two results to the form. The create commands reset confirma flags
' on the shared stLoja, stModelo and stInventario structures, open modal dialogs in sequence and
' reload the list only when the last dialog confirms. Row commands read the tbrelacao_inventarios
' row that matches the grid's current row, so that table must stay the grid's data source.
Option Explicit On
Imports DevExpress.XtraEditors.Controls
Public Class frmInventarios
    ''' <summary>
    ''' Replaced by a new table on each successful load and read by index in the view and delete
    ''' handlers.
    ''' </summary>
    Dim tbrelacao_inventarios As New DataTable
    Dim tbstatus_geral As New DataTable

    Private Sub frmInventarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtInicio.DateTime = primeiro_dia(Today)
        dtFinal.DateTime = ultimo_dia(Today)

        ' A failed first load closes the form instead of leaving it open with nothing in it.
        If Not filtrar_periodo() Then Me.Dispose()
    End Sub


    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        filtrar_periodo()
    End Sub


    ''' <summary>
    ''' Returns True only when both tables arrive non-empty and are bound, and False on an empty
    ''' result or an exception, after showing the error.
    ''' </summary>
    Function filtrar_periodo()
        tbrelacao_inventarios.Rows.Clear()
        tbstatus_geral.Rows.Clear()


        Dim dt1, dt2 As Date
        ' Time parts are removed so that both bounds compare against the start of the chosen days.
        dt1 = data_sem_hora(dtInicio.DateTime)
        dt2 = data_sem_hora(dtFinal.DateTime)

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim ordenar As New DataTable("order")
        Dim agrupar As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, ordenar, agrupar)

        tabelas_SELECT_inserirtabela(tabelas, "inventario", "inventario", 0)

        ' The left join with isnull(sum(...),0) keeps inventories that have no difference rows and
        ' gives them a total of 0 instead of dropping them; the column comes back under the alias
        ' difeenca_total exactly as spelled.
        tabelas_SELECT_inserircampos(campos, "inventario", "isnull(sum(inventario_dif.qtde_diferenca),0) as difeenca_total")
        tabelas_SELECT_inserircampos(campos, "inventario", "loja.fantasia")
        tabelas_SELECT_inserircampos(campos, "inventario", "usuario.descricao")
        tabelas_SELECT_inserircampos(campos, "inventario", "inventario.codigo")
        tabelas_SELECT_inserircampos(campos, "inventario", "inventario.data")
        tabelas_SELECT_inserircampos(campos, "inventario", "inventario.inventario_inicial")

        tabelas_SELECT_inserirjoin(join, "inventario", "inner join loja on inventario.cod_loja=loja.codigo")
        tabelas_SELECT_inserirjoin(join, "inventario", "inner join usuario on inventario.cod_usuario=usuario.codigo")
        tabelas_SELECT_inserirjoin(join, "inventario", "left join inventario_dif on inventario_dif.cod_inventario=inventario.codigo")

        tabelas_SELECT_inserirwhere(where, "inventario", "data", "Date", 0, dt1, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(where, "inventario", "data", "Date", 0, dt2, "", 0, False, "<=")

        tabelas_SELECT_inserirorder(ordenar, "inventario", "inventario.data")

        ' Every non-aggregated field selected above is repeated here; a field added to the
        ' selection without a matching group entry would make the grouped query invalid.
        tabelas_SELECT_inserirgroup(agrupar, "inventario", "loja.fantasia")
        tabelas_SELECT_inserirgroup(agrupar, "inventario", "usuario.descricao")
        tabelas_SELECT_inserirgroup(agrupar, "inventario", "inventario.codigo")
        tabelas_SELECT_inserirgroup(agrupar, "inventario", "inventario.data")
        tabelas_SELECT_inserirgroup(agrupar, "inventario", "inventario.inventario_inicial")


        Try
            exibir_aguardando()

            ' Access type "D" calls WebServiceLocal directly; any other value uses the client
            ' returned by criar_obj_web(0), which replaces the instance created on the line above.
            If wc_tipoacesso = "D" Then
                tbrelacao_inventarios = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, ordenar, agrupar)
                tbstatus_geral = WebServiceLocal.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")
            Else
                Dim myServico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myServico = criar_obj_web(0)

                tbrelacao_inventarios = myServico.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, ordenar, agrupar)
                tbstatus_geral = myServico.carrega_cadastro_padrao(wn_wregcliente, "status_geral", "codigo")


            End If
            fechar_aguardando()

            ' An empty result in either table counts as a load failure, and the bindings keep
            ' their previous data sources.
            If tb_Vazia(tbrelacao_inventarios) Or tb_Vazia(tbstatus_geral) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rebinding is required because the service calls return new DataTable objects rather
            ' than filling the cleared ones.
            RelacaoinventariosBindingSource.DataSource = tbrelacao_inventarios
            StatusgeralBindingSource.DataSource = tbstatus_geral
            Return True

        Catch ex As Exception
            ' Closing the wait indicator here as well is needed because an exception skips the
            ' call made after the service calls.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Store selection must confirm before the inventory dialog opens, and the list reloads only if
    ''' that dialog sets stInventario.confirma.
    ''' </summary>
    Private Sub cmdNovoInventarioGeral_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovoInventarioGeral.ItemClick
        stLoja.confirma = False
        stLoja.selecionar = True
        frmLojasSelecionar.ShowDialog()

        If stLoja.confirma = True Then
            stInventario.confirma = False
            frmInventario.ShowDialog()

            If stInventario.confirma Then
                filtrar_periodo()
            End If

        End If
    End Sub

    Private Sub cmdNovoInventarioModelo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdNovoInventarioModelo.ItemClick
        stLoja.confirma = False
        stLoja.selecionar = True
        frmLojasSelecionar.ShowDialog()

        If stLoja.confirma = False Then
            Exit Sub
        End If

        ' After a store is chosen, a model must also be picked, and only through the select
        ' button, before the single-model inventory dialog opens.
        stModelo.confirma = False
        stModelo.botao_selecionar = True
        stModelo.so_botao_selecionar = True
        frmModelos.ShowDialog()

        If stModelo.confirma = False Then
            Exit Sub
        End If


        stInventario.confirma = False
        frmInventarioUmModelo.ShowDialog()

        If stInventario.confirma Then
            filtrar_periodo()
        End If

    End Sub

    Private Sub cmdSortidos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSortidos.ItemClick
        stLoja.confirma = False
        stLoja.selecionar = True
        frmLojasSelecionar.ShowDialog()

        If stLoja.confirma = False Then
            Exit Sub
        End If

        stInventario.confirma = False
        frmInventarioSortidos.ShowDialog()

        If stInventario.confirma Then
            filtrar_periodo()
        End If

    End Sub

    Private Sub cmdImprimirLista_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        botao_imprimir(GridControl1, GridView1, "Inventários de " & dtInicio.Text & " até " & dtFinal.Text, False)
    End Sub

    Private Sub cmdVerDiferencas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdVerDiferencas.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub
        ' The selected inventory's code is handed to the detail dialog through the shared
        ' stInventario structure.
        stInventario.codigo = tbrelacao_inventarios.Rows(wn_linhadev(GridView1))("codigo")
        frmInventarioDetalhe.ShowDialog()
    End Sub

    Private Sub cmdExcluirInventario_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirInventario.ItemClick
        If linha_valida(GridView1) = False Then Exit Sub

        With tbrelacao_inventarios.Rows(wn_linhadev(GridView1))
            ' Format "d" shows the inventory date in the short date pattern.
            If confirma("Excluir", "Confirma a exclusão do inventário do dia " & Format(.Item("data"), "d") & " ?") = False Then
                Exit Sub
            End If
            stInventario.codigo = .Item("codigo")
        End With


        Dim tabelas, campos As DataTable


        tabelas = New DataTable("tabelas")
        campos = New DataTable("campos")

        tabelas_IUD_criar(tabelas, campos)

        ' The child tables inventario_dif and inventario_mod are listed before the inventario row
        ' that they reference by cod_inventario.
        tabelas_IUD_inserirtabela(tabelas, "delete", "inventario_dif", "cod_inventario", stInventario.codigo)
        tabelas_IUD_inserirtabela(tabelas, "delete", "inventario_mod", "cod_inventario", stInventario.codigo)
        tabelas_IUD_inserirtabela(tabelas, "delete", "inventario", "codigo", stInventario.codigo)

        ' lgOK separates a failed connection, reported here, from a failure reported by the
        ' service in dtRetorno.
        Dim lgOK As Boolean = True


        Dim dtRetorno As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dtRetorno = WebServiceLocal.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                lgOK = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()
                Dim myServico As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                myServico = criar_obj_web(0)
                dtRetorno = myServico.atualizar_tabelas_padrao(wn_wregcliente, tabelas, campos, "", "", 0)

            Catch ex As Exception
                lgOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If lgOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The service reports its result in the first row: vf False carries the reason in
        ' mensagem.
        If dtRetorno.Rows(0)("vf") = False Then
            erro_comum(dtRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If

        ' The row is removed locally instead of reloading; AcceptChanges drops it fully so it does
        ' not stay behind as a deleted row.
        tbrelacao_inventarios.Rows(wn_linhadev(GridView1)).Delete()
        tbrelacao_inventarios.AcceptChanges()

    End Sub

    Private Sub cmdSair1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair1.ItemClick
        ' Closing disposes the form, the same way a failed first load does.
        Me.Dispose()
    End Sub
End Class
