''' <summary>
''' Shows the items of the receipt selected in frmSP_Recebimentos, with print and exit links. On
''' load, carrega_itens builds a SELECT description with the tabelas_SELECT_* helpers and sends it
''' to select_tabelas_padrao_unica, either on WebServiceLocal or through a web service client. The
''' returned table is bound to SpveritensBindingSource. If loading fails the form disposes itself,
''' so it depends on frmSP_Recebimentos having tbCabec filled and on the row wn_linhadev picks from
''' that form's GridView1.
''' </summary>
Public Class frmSP_VerItens
    Dim tbItens As New DataTable

    Private Sub frmSP_VerItens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The error has already been shown by carrega_itens, so disposing here simply discards the
        ' form when the query fails.
        If carrega_itens() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_itens() As Boolean
        ' The receipt code is read from another form's state, so frmSP_Recebimentos must already
        ' be loaded.
        Dim ln_recebimento As Integer = frmSP_Recebimentos.tbCabec.Rows(wn_linhadev(frmSP_Recebimentos.GridView1))("codigo")

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' The helpers are called with the tables in the order tabelas, campos, join, where, order,
        ' group, but the service calls take them as tabelas, campos, where, join, order, group.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "sp_itens", "sp_itens", 0)

        ' Several joined tables share the column descricao, so every one except modelo's is
        ' aliased; modelo's keeps the plain name descricao.
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo.descricao")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "marca.descricao as marca_descricao")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "grupo.descricao as grupo_descricao")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "genero.descricao as genero_descricao")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "categoria.descricao as categoria_descricao")
        tabelas_SELECT_inserircampos(campos, "sp_itens", "tamanho.descricao as tamanho_descricao")

        tabelas_SELECT_inserircampos(campos, "sp_itens", "sp_itens.qtd")

        'where recebimento
        tabelas_SELECT_inserirwhere(where, "sp_itens", "sp_itens.cod_cabec", "Int", ln_recebimento, Today, "", 0.0F, True, "=")

        'JOINS DAS TABELAS
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join produto on sp_itens.cod_produto=produto.codigo")
        ' Together with the produto join, these inner joins drop any item whose product has no
        ' matching size, colour, model, brand, group, gender or category row.
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join grupo on modelo.cod_grupo=grupo.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join genero on modelo.cod_genero=genero.codigo")
        tabelas_SELECT_inserirjoin(join, "sp_itens", "inner join categoria on modelo.cod_categoria=categoria.codigo")

        'ABRIR ORDENAÇÃO
        tabelas_SELECT_inserirorder(order, "sp_itens", "marca.descricao")
        tabelas_SELECT_inserirorder(order, "sp_itens", "modelo.descricao")
        tabelas_SELECT_inserirorder(order, "sp_itens", "modelo_cor.cor_aux")
        ' Sizes sort by tamanho.ordem, not by description, within each brand, model and colour.
        tabelas_SELECT_inserirorder(order, "sp_itens", "tamanho.ordem")

        tbItens.Rows.Clear()
        Try
            exibir_aguardando()
            ' "D" calls WebServiceLocal directly; any other value uses the client from
            ' criar_obj_web(0) with the same arguments.
            If wc_tipoacesso = "D" Then
                tbItens = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbItens = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If

            fechar_aguardando()
            ' When tb_Vazia flags the result, it is handled as a load failure and Load then
            ' disposes the form.
            If tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            SpveritensBindingSource.DataSource = tbItens
            Return True

        Catch ex As Exception
            ' An exception from the query skips the close above, so the wait indicator must also
            ' be closed here.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as displayed, under that title.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Itens do Recebimento sem Pedido de Compra", True)
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
