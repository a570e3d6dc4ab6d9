''' <summary>
''' Pedido de compra stPedido.codigo por modelo/cor, com a foto do modelo tirada da pasta digital
''' de fotos (mesmo nome usado em frmDigitalFotos), para imprimir.
''' </summary>
Public Class frmImprimirPedidoFoto

    ''' <summary>
    ''' Public order header: one row with codigopedido, dtemissao and the supplier's fantasia, of
    ''' which row 0 feeds the title.
    ''' </summary>
    Public tbPedido As New DataTable
    ''' <summary>
    ''' Items grouped by model, colour and prices with summed qtde; carregar_fotos later adds a foto
    ''' column to it.
    ''' </summary>
    Public tbItens As New DataTable

    Private Sub frmImprimirPedidoFoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On failure the photos are never loaded, since carregar_fotos works on the tbItens filled
        ' here.
        If Not carrega_dataset() Then
            Me.Dispose()
            Exit Sub
        End If
        carregar_fotos()
    End Sub

    ''' <summary>
    ''' Loads the header and the grouped items under one wait screen. It shows a message and returns
    ''' False when either load fails or the order is missing, and on success it puts the order
    ''' number and supplier in the title.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim wc_query As String = "select pedcompra.codigopedido,pedcompra.dtemissao,fornecedor.fantasia from pedcompra inner join fornecedor on pedcompra.cod_fornecedor=fornecedor.codigo where pedcompra.codigo=@pvalor"

        ' These six tables describe the SELECT for select_tabelas_padrao_unica: source table,
        ' fields, joins, where, order and group.
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "pedcompra_item", "pedcompra_item", 0)
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "marca.descricao as descricao_marca")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo.descricao as descricao_modelo")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "modelo_cor.cor_aux")
        ' qtde is the only aggregate, so every other selected field is listed again among the
        ' group entries below.
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "sum(pedcompra_item.qtde) as qtde_total")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserircampos(campos, "pedcompra_item", "pedcompra_item.precovenda")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo on modelo.codigo=pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join modelo_cor on modelo_cor.codigo=pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirjoin(join, "pedcompra_item", "inner join marca on modelo.cod_marca=marca.codigo")
        ' Filters on cod_pedcompra equal to stPedido.codigo, the same value the header query gets
        ' as @pvalor.
        tabelas_SELECT_inserirwhere(where, "pedcompra_item", "cod_pedcompra", "Int", stPedido.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(order, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirorder(order, "pedcompra_item", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "pedcompra_item.cod_modelo")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "pedcompra_item.cod_modelocor")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "marca.descricao")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "modelo.descricao")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "modelo_cor.cor_aux")
        ' Grouping also by both prices means one model and colour bought at two cost prices gives
        ' two rows, each with its own qtde_total.
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "pedcompra_item.precocusto")
        tabelas_SELECT_inserirgroup(group, "pedcompra_item", "pedcompra_item.precovenda")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbPedido = WebServiceLocal.carrega_cadastro_query_int(wn_wregcliente, wc_query, stPedido.codigo)
                tbItens = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            Else
                Dim ws As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws = criar_obj_web(0)
                tbPedido = ws.carrega_cadastro_query_int(wn_wregcliente, wc_query, stPedido.codigo)
                tbItens = ws.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
            End If
            fechar_aguardando()

            ' tb_Vazia is tested on both tables before the row count, so "Pedido não encontrado"
            ' is reached only when tb_Vazia passes for tbPedido.
            If tb_Vazia(tbPedido) Or tb_Vazia(tbItens) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If tbPedido.Rows.Count = 0 Then
                mensagem("Atenção!", "Pedido não encontrado.")
                Return False
            End If

            ' Only row 0 of the header is read.
            Me.Text = "Pedido de Compra Nº " & tbPedido.Rows(0).Item("codigopedido").ToString & " - " & tbPedido.Rows(0).Item("fantasia").ToString
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Usa o primeiro arquivo do modelo na pasta de fotos; sem pasta local (ONLINE/FTP) ou sem
    ''' arquivo, a foto fica vazia.
    ''' </summary>
    Public Function carregar_fotos() As Boolean
        ' Adding the column throws if it already exists, so this runs once per load of tbItens;
        ' rows that find no photo keep DBNull.
        tbItens.Columns.Add("foto", GetType(Byte()))
        ' Tested once for all rows; AndAlso skips Directory.Exists when pasta_fotos is empty.
        Dim wl_pasta As Boolean = stDigital.pasta_fotos <> "" AndAlso System.IO.Directory.Exists(stDigital.pasta_fotos)
        For Each dr As DataRow In tbItens.Rows
            If wl_pasta Then
                ' Matches every file whose name starts with M followed by the strzeron form of
                ' cod_modelo, whatever comes after it.
                Dim wc_arquivos() As String = System.IO.Directory.GetFiles(stDigital.pasta_fotos, "M" & strzeron(dr.Item("cod_modelo"), 10) & "*")
                If wc_arquivos.Length > 0 Then
                    ' GetFiles gives no fixed order, so sorting makes the chosen file the same on
                    ' every load.
                    Array.Sort(wc_arquivos)
                    ' Rows of the same model in different colours each read that same file again.
                    dr.Item("foto") = System.IO.File.ReadAllBytes(wc_arquivos(0))
                End If
            End If
        Next
        ' AcceptChanges clears the modified state that setting foto left on each row.
        tbItens.AcceptChanges()
        GridControl1.DataSource = tbItens
        Return True
    End Function

    Private Sub cmdImprimir_Click(sender As Object, e As EventArgs) Handles cmdImprimir.Click
        botao_imprimir(GridControl1, GridView1, Me.Text, True)
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
