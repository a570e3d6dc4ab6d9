' Opens a drill-down for the row selected in the frmCR_Compras grid, using that form's date range
' and date-type choice. On load it describes a grouped SELECT in six descriptor tables and runs it
' through a web service. The result shows summed cost and quantity per model description and
' color, bound to the grid. frmCR_Compras must be open with dsCompras filled, because its default
' instance is read directly. When loading fails, the form disposes itself.
Imports DevExpress.XtraEditors
Public Class frmCR_ComprasDetalhe
    ''' <summary>
    ''' Replaced whole by each service call; the grid's binding source points at it only after a
    ''' non-empty result.
    ''' </summary>
    Dim tbDetalhe As New DataTable
    Private Sub frmCR_ComprasDetalhe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' False covers both a service error and an empty result, so the form closes instead of
        ' showing a blank grid.
        If Not carrega_dataset() Then
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_dataset() As Boolean
        tbDetalhe.Rows.Clear()
        Dim dr As DataRow
        Dim wtipodata As Integer
        Dim dtInicio As Date
        Dim dtFim As Date
        Dim wcod_loja As Integer
        Dim wcod_marca As Integer
        Dim wcod_grupo As Integer
        Dim wcod_genero As Integer
        Dim wcod_categoria As Integer

        ' The index that wn_linhadev returns for GridView1 is used directly as a position in the
        ' compras table.
        dr = frmCR_Compras.dsCompras.Tables("compras").Rows(wn_linhadev(frmCR_Compras.GridView1))
        ' A value of 1 filters on emission date; any other value filters on delivery date.
        wtipodata = CInt(frmCR_Compras.RadioGroup2.EditValue)
        dtInicio = frmCR_Compras.dtInicio.DateTime
        dtFim = frmCR_Compras.dtFinal.DateTime
        ' These five codes become equality filters, so the detail covers the same store, brand,
        ' group, gender and category as the summary row.
        wcod_loja = CInt(dr("cod_loja"))
        wcod_marca = CInt(dr("cod_marca"))
        wcod_grupo = CInt(dr("cod_grupo"))
        wcod_genero = CInt(dr("cod_genero"))
        wcod_categoria = CInt(dr("cod_categoria"))
        dr = Nothing

        ' tabelas_SELECT_criar prepares the six tables; each later inserir call adds one clause
        ' row for the service to assemble.
        Dim dtselectfrom As New DataTable("tabelas")
        Dim dtselectcampos As New DataTable("campos")
        Dim dtselectjoin As New DataTable("join")
        Dim dtselectwhere As New DataTable("where")
        Dim dtselectorder As New DataTable("order")
        Dim dtselectgroup As New DataTable("group")
        tabelas_SELECT_criar(dtselectfrom, dtselectcampos, dtselectjoin, dtselectwhere, dtselectorder, dtselectgroup)
        tabelas_SELECT_inserirtabela(dtselectfrom, "pedcompra", "pedcompra", 0)
        ' Value is cost times quantity summed per group, e.g. items 10.00×3 and 12.00×2 give 54.00
        ' and quantity 5.
        tabelas_SELECT_inserircampos(dtselectcampos, "pedcompra", "sum(pedcompra_item.precocusto * pedcompra_item.qtde) as valor_total")
        tabelas_SELECT_inserircampos(dtselectcampos, "pedcompra", "sum(pedcompra_item.qtde) as qtde_total")
        tabelas_SELECT_inserircampos(dtselectcampos, "pedcompra", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(dtselectcampos, "pedcompra", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirjoin(dtselectjoin, "pedcompra", "inner join pedcompra_item on pedcompra.codigo=pedcompra_item.cod_pedcompra")
        tabelas_SELECT_inserirjoin(dtselectjoin, "pedcompra", "inner join modelo on pedcompra_item.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(dtselectjoin, "pedcompra", "inner join modelo_cor on pedcompra_item.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(dtselectjoin, "pedcompra", "inner join marca on modelo.cod_marca=marca.codigo")

        If wtipodata = 1 Then
            ' Both bounds are inclusive. Date filters carry their value in the sixth argument,
            ' while Int filters carry it in the fifth with Today in the date slot.
            tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "dtemissao", "Date", 0, dtInicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "dtemissao", "Date", 0, dtFim, "", 0, False, "<=")
        Else
            tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "dtentrega", "Date", 0, dtInicio, "", 0, False, ">=")
            tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "dtentrega", "Date", 0, dtFim, "", 0, False, "<=")
        End If

        tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "pedcompra_item.cod_loja", "Int", wcod_loja, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "modelo.cod_marca", "Int", wcod_marca, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "modelo.cod_grupo", "Int", wcod_grupo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "modelo.cod_genero", "Int", wcod_genero, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(dtselectwhere, "pedcompra", "modelo.cod_categoria", "Int", wcod_categoria, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(dtselectorder, "pedcompra", "modelo.descricao")
        tabelas_SELECT_inserirorder(dtselectorder, "pedcompra", "modelo_cor.cor_aux")
        ' The grouping matches the two non-aggregated columns, so each result row is one model and
        ' color pair.
        tabelas_SELECT_inserirgroup(dtselectgroup, "pedcompra", "modelo.descricao")
        tabelas_SELECT_inserirgroup(dtselectgroup, "pedcompra", "modelo_cor.cor_aux")

        Try
            exibir_aguardando()
            ' Access type "D" uses WebServiceLocal; any other type gets a SOAP client from
            ' criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                tbDetalhe = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, dtselectfrom, dtselectcampos, dtselectwhere, dtselectjoin, dtselectorder, dtselectgroup)
            Else
                Dim webNV As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created above is replaced by the one returned here.
                webNV = CType(criar_obj_web(0), webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient)
                tbDetalhe = webNV.select_tabelas_padrao_unica(wn_wregcliente, dtselectfrom, dtselectcampos, dtselectwhere, dtselectjoin, dtselectorder, dtselectgroup)
            End If
            ' The wait indicator is closed here and again in the Catch, so it is dismissed on
            ' success and on error.
            fechar_aguardando()
            If tb_Vazia(tbDetalhe) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            ComprasagruadodetalheBindingSource.DataSource = tbDetalhe
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navImprimir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ' Prints the grid as shown, with the given title.
        Call ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Compras - Detalhe", False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
