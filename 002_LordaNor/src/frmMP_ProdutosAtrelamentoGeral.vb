''' <summary>
''' Loads every marketplace model with its colors, sizes, barcodes and brand from the server into a
''' grid, and works out a parent SKU and a child SKU for each row before showing it. On load the
''' saved grid layout is applied, then carrega_dataset describes the query as small DataTables,
''' fetches the mp_modelo and mp_filhoantigo tables through the local or retaguarda web service, and
''' calls preencher_pai_filho. That method fills the SKU columns, using retorna_sku_filho to look up
''' each barcode in mp_filhoantigo. The remaining handlers print the grid, close the form and save
''' or delete its layout.
''' </summary>
Public Class frmMP_ProdutosAtrelamentoGeral
    Dim dsTabelas As New DataSet
    Private Sub frmMP_ProdutosAtrelamentoGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'atualizando opções de layout do grid
        carregar_layout_grid(GridView1, Name)

        ' A failed load disposes the form from inside Load; carrega_dataset has already shown the
        ' error by then.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the server sent tables and at least one mp_modelo row; each failure
    ''' path closes the waiting indicator before showing its message.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim dt As New DataTable("tabelas")
        Dim dc As New DataTable("campos")
        Dim dj As New DataTable("join")
        Dim dw As New DataTable("where")
        Dim doo As New DataTable("order")
        Dim dg As New DataTable("group")
        ' The six tables describe tables, fields, joins, filters, ordering and grouping; dw and dg
        ' get no rows here, and the returned DataSet is read by the inserted table names.
        tabelas_SELECT_criar(dt, dc, dj, dw, doo, dg)
        tabelas_SELECT_inserirtabela(dt, "mp_modelo", "mp_modelo", 0)
        '(nometabela, nomecampo)
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "modelo.ncm")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.produtomp")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.marca")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.cod_modelo")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo_cor.cormp")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo_cor.skucorantigo")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo_cor.preco")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo_cor.precoesp")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "produto.codbarras")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "produto.codEAN")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "tamanho.descricao as descricao_tamanho")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.usarskuantigo")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "mp_modelo.skuantigo")
        ' Empty placeholder columns are selected so that preencher_pai_filho has sku_pai and
        ' sku_filho columns to write into.
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "cast('' as varchar) as sku_pai")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "cast('' as varchar) as sku_filho")
        tabelas_SELECT_inserircampos(dc, "mp_modelo", "marca.descricao as marca_descricao")

        ' All joins are inner, so a model gets one row per color and size of its products, and a
        ' model with no color, product, size or brand is left out.
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join modelo on mp_modelo.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join mp_modelo_cor on mp_modelo_cor.cod_modelomp=mp_modelo.codigo")
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join modelo_cor on mp_modelo_cor.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join produto on produto.cod_modelocor=mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join tamanho on tamanho.codigo=produto.cod_tamanho")
        tabelas_SELECT_inserirjoin(dj, "mp_modelo", "inner join marca on modelo.cod_marca=marca.codigo")

        ' Rows come grouped by brand, then product and color, with sizes in their configured
        ' order.
        tabelas_SELECT_inserirorder(doo, "mp_modelo", "marca.descricao")
        tabelas_SELECT_inserirorder(doo, "mp_modelo", "mp_modelo.produtomp")
        tabelas_SELECT_inserirorder(doo, "mp_modelo", "cormp")
        tabelas_SELECT_inserirorder(doo, "mp_modelo", "tamanho.ordem")

        tabelas_SELECT_inserirtabela(dt, "mp_filhoantigo", "mp_filhoantigo", 0)
        ' Every model is listed, so the legacy child SKUs of every model are read.
        tabelas_SELECT_inserircampos(dc, "mp_filhoantigo", "*")


        Try
            exibir_aguardando()
            ' Access type "D" uses the local web service; any other value goes through the
            ' retaguarda proxy.
            If wc_tipoacesso = "D" Then
                'webservice local
                dsTabelas = WebServiceLocal.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dt, dc, dw, dj, doo, dg)
            Else
                'web service retaguarda
                Dim stProxyRet = New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance built on the line above is replaced by the one criar_obj_web
                ' returns.
                stProxyRet = criar_obj_web(0)
                dsTabelas = stProxyRet.select_tabelas_padrao(VariaveisPublicas.wn_wregcliente, dt, dc, dw, dj, doo, dg)
            End If

            If dsTabelas.Tables.Count = 0 Then
                fechar_aguardando()
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            If dsTabelas.Tables("mp_modelo").Rows.Count = 0 Then
                fechar_aguardando()
                erro_comum("Cadastro de produto não encontrado.")
                Return False
            End If

            'pre tratamento no dataset sku pai e filho
            preencher_pai_filho()

            fechar_aguardando()
            ' The grid is bound only after both SKU columns have been filled.
            AtrelamentoprodutosBindingSource.DataSource = dsTabelas.Tables("mp_modelo")
            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Example: usarskuantigo True with skuantigo "NETV_COR_DIFERENTE" gives the color's
    ''' skucorantigo as sku_pai, any other skuantigo is used as it is, and usarskuantigo False gives
    ''' cod_modelo. Always returns True.
    ''' </summary>
    Function preencher_pai_filho() As Boolean
        Dim i As Integer
        For i = 0 To dsTabelas.Tables("mp_modelo").Rows.Count - 1
            Dim dtt As DataRow = dsTabelas.Tables("mp_modelo").Rows(i)

            If dtt.Item("usarskuantigo") = True Then

                'verificando existencia de NETV_COR_DIFERENTE
                If dtt.Item("skuantigo") = "NETV_COR_DIFERENTE" Then
                    dtt.Item("sku_pai") = dtt.Item("skucorantigo")
                Else
                    dtt.Item("sku_pai") = dtt.Item("skuantigo")
                End If

            Else
                dtt.Item("sku_pai") = dtt.Item("cod_modelo")
            End If

            ' Each row's child SKU is its legacy SKU when mp_filhoantigo has its barcode,
            ' otherwise the barcode itself.
            dtt.Item("sku_filho") = retorna_sku_filho(dtt.Item("codbarras"))

        Next
        Return True
    End Function

    ''' <summary>
    ''' Scans mp_filhoantigo from the top and stops at the first row with the same barcode, so later
    ''' duplicates are ignored. With no match the barcode comes back unchanged. Each call scans the
    ''' whole legacy table, so the work grows with model rows times legacy rows.
    ''' </summary>
    Function retorna_sku_filho(wc_codbarras As String) As String
        Dim i As Integer
        Dim wc_sku_filho As String = wc_codbarras
        For i = 0 To dsTabelas.Tables("mp_filhoantigo").Rows.Count - 1
            Dim dtf As DataRow = dsTabelas.Tables("mp_filhoantigo").Rows(i)
            If dtf.Item("codbarras") = wc_codbarras Then
                wc_sku_filho = dtf.Item("skuantigo")
                Exit For
            End If
        Next
        Return wc_sku_filho
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        botao_imprimir(GridControl1, GridView1, "Listagem Geral de SKU", True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' Layouts are stored under the form's Name, the same key that Load reads on opening.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
