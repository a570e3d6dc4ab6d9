' Shows the stock of one store and one shoe size, summed per category, subcategory, brand, model
' and colour, in a printable grid. On load it reads the store, the size and the category and
' subcategory tables from shared members of frmCR_EstoqueNumeracao, so that form must set them
' first. It then calls carregar_dataset, which describes the query as filter tables and sends it
' to a local or a web service. The result is bound to the grid.
Imports DevExpress
Imports DevExpress.XtraNavBar

Public Class frmCR_EstoqueNumeracaoDetalhar

    ''' <summary>
    ''' Holds the query result. Each successful carregar_dataset call replaces it with the table the
    ''' service returns.
    ''' </summary>
    Dim tbEstoqueNumeracao As New DataTable

    Private Sub frmCR_EstoqueNumeracaoDetalhar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.lblLoja.Text = frmCR_EstoqueNumeracao.wc_loja
        Me.lblTamanho.Text = frmCR_EstoqueNumeracao.wc_tamanho
        Me.CategoriaBindingSource.DataSource = frmCR_EstoqueNumeracao.dsTabelas.Tables("categoria")
        Me.SubcategoriaBindingSource.DataSource = frmCR_EstoqueNumeracao.dsTabelas.Tables("subcategoria")
        ' On a failed or empty query the form is disposed before it is shown, and Exit Sub keeps
        ' the grid filter from being set on a disposed form.
        If Not carregar_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        ' The alias qtdtotal comes from the sum in carregar_dataset. Models whose summed quantity
        ' is 0 or negative, such as -2, stay in the data but are hidden.
        Me.GridView1.ActiveFilterString = "[qtdtotal] > 0"
    End Sub

    Public Function carregar_dataset() As Boolean
        'criar tabelas de filtros
        Dim v_tbTabela As New DataTable("tabelas")
        Dim v_tbCampos As New DataTable("campos")
        Dim v_tbJoin As New DataTable("join")
        Dim v_tbWhere As New DataTable("where")
        Dim v_tbOrder As New DataTable("order")
        Dim v_tbGroup As New DataTable("group")
        ' Creates the schemas of the six description tables, so it must run before any of the
        ' inserts below.
        tabelas_SELECT_criar(v_tbTabela, v_tbCampos, v_tbJoin, v_tbWhere, v_tbOrder, v_tbGroup)

        'popular tabelas de filtros
        tabelas_SELECT_inserirtabela(v_tbTabela, "estoque", "estoque", 0)
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "sum(estoque.qtde) as qtdtotal")
        ' Every plain field is also listed in the group-by section, so the sum is computed once
        ' per category, subcategory, brand, model and colour combination.
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "cod_categoria")
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "cod_subcategoria")
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "modelo.descricao")
        tabelas_SELECT_inserircampos(v_tbCampos, "estoque", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirjoin(v_tbJoin, "estoque", "inner join modelo on estoque.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(v_tbJoin, "estoque", "inner join marca on modelo.cod_marca=marca.codigo")
        tabelas_SELECT_inserirjoin(v_tbJoin, "estoque", "inner join produto on estoque.cod_produto=produto.codigo")
        tabelas_SELECT_inserirjoin(v_tbJoin, "estoque", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        ' Both criteria take their codes from the calling form, so the rows are limited to one
        ' store and one size.
        tabelas_SELECT_inserirwhere(v_tbWhere, "estoque", "estoque.cod_loja", "Int", frmCR_EstoqueNumeracao.wn_codloja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(v_tbWhere, "estoque", "produto.cod_tamanho", "Int", frmCR_EstoqueNumeracao.wn_codtamanho, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(v_tbWhere, "estoque", "produto.cod_tamanho", "Int", frmCR_EstoqueNumeracao.wn_codtamanho, Today, "", 0, False, "=")
        tabelas_SELECT_inserirgroup(v_tbGroup, "estoque", "cod_categoria")
        tabelas_SELECT_inserirgroup(v_tbGroup, "estoque", "cod_subcategoria")
        tabelas_SELECT_inserirgroup(v_tbGroup, "estoque", "marca.descricao")
        tabelas_SELECT_inserirgroup(v_tbGroup, "estoque", "modelo.descricao")
        tabelas_SELECT_inserirgroup(v_tbGroup, "estoque", "modelo_cor.cor_aux")

        'consultar banco de dados
        Me.tbEstoqueNumeracao.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" queries through the local service. Any other type uses the web
            ' client returned by criar_obj_web(5).
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Me.tbEstoqueNumeracao = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, v_tbTabela, v_tbCampos, v_tbWhere, v_tbJoin, v_tbOrder, v_tbGroup)
            Else
                Dim wsNvR As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsNvR = criar_obj_web(5)
                Me.tbEstoqueNumeracao = wsNvR.select_tabelas_padrao_unica(wn_wregcliente, v_tbTabela, v_tbCampos, v_tbWhere, v_tbJoin, v_tbOrder, v_tbGroup)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure, so a store and size with no stock rows closes
            ' the form with this message.
            If tb_Vazia(Me.tbEstoqueNumeracao) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If
            Me.EstoquenumeracaoBindingSource.DataSource = Me.tbEstoqueNumeracao
            Return True
        Catch ex As Exception
            ' Closes the waiting indicator on an exception as well, so it is not left open after
            ' the error message.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' The print title repeats the store and size shown in the labels.
        ImpressaoDev.botao_imprimir(Me.GridControl1, Me.GridView1, "Estoque por Numeração Detalhado - Loja: " & Me.lblLoja.Text & " - Tamanho: " & Me.lblTamanho.Text, True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
