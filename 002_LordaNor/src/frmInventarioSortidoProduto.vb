''' <summary>
''' Lists the products of the model in stModelo for the store in stLoja, fetched from a web service,
''' and copies the rows the user marks into frmInventarioSortidos.DsInventario. carregar_dataset
''' fills tbProdutos and binds it to the grid when the form loads. The confirm handler walks
''' tbProdutos and passes each marked row to incluir_produto_grid. That method adds the product
''' unless it is already listed, and keeps one row per model in modelos_inventario_unb.
''' </summary>
Public Class frmInventarioSortidoProduto

    Dim tbProdutos As New DataTable

    Private Sub frmInventarioSortidoProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        ' A failed load disposes the form at once, so an empty grid is never shown.
        If Not carregar_dataset() Then Me.Dispose()
    End Sub

    Public Function carregar_dataset() As Boolean
        tbProdutos.Rows.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D" the WebServiceLocal object is called directly; otherwise
            ' the client from Rotinas.criar_obj_web(0) is used, with the same three arguments.
            If wc_tipoacesso = "D" Then
                tbProdutos = WebServiceLocal.dsInventario_sortido_produtos(wn_wregcliente, stModelo.cod_modelo, stLoja.codigo)
            Else
                Dim oi As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                oi = Rotinas.criar_obj_web(0)
                tbProdutos = oi.dsInventario_sortido_produtos(wn_wregcliente, stModelo.cod_modelo, stLoja.codigo)
            End If
            fechar_aguardando()
            ' An empty result counts as a failure and leaves the binding source untouched.
            If tb_Vazia(tbProdutos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            produtos_sortidoBindingSource1.DataSource = tbProdutos
            Return True
        Catch ex As Exception
            ' The wait indicator must be closed here too, because the normal close is skipped.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        ' This first pass only checks for a marked row, so nothing is added and the form stays
        ' open when none is marked.
        Dim wexistemarcado As Boolean = False
        For i As Integer = 0 To tbProdutos.Rows.Count - 1
            If tbProdutos.Rows(i)("marcar") = True Then
                wexistemarcado = True
                Exit For
            End If
        Next
        If Not wexistemarcado Then
            mensagem("Atenção!", "Você deve marcar pelo menos 1 produto para inclusão.")
            Exit Sub
        End If

        For i As Integer = 0 To tbProdutos.Rows.Count - 1
            With tbProdutos.Rows(i)
                If .Item("marcar") = True Then
                    ' The index i is passed because incluir_produto_grid reads barcode, colour,
                    ' size and stock from tbProdutos by that index.
                    incluir_produto_grid(.Item("codigo"), i)
                End If
            End With
        Next

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True both when the product is added and when it is already in inventario_sortido, so
    ''' it is never listed twice. Returns False only on an exception.
    ''' </summary>
    Public Function incluir_produto_grid(wn_codigoproduto As Integer, wnl As Integer) As Boolean

        Dim wbtemcliente As Boolean = True
        Dim wnlinhacliente As Integer = -1
        For i As Integer = 0 To frmInventarioSortidos.DsInventario.inventario_sortido.Rows.Count - 1
            With frmInventarioSortidos.DsInventario.inventario_sortido.Rows(i)
                If .Item("cod_produto") = wn_codigoproduto Then
                    wnlinhacliente = i
                    Exit For
                End If
            End With
        Next
        If wnlinhacliente = -1 Then
            Dim tbOrcamento As New DataTable
            Try
                Call exibir_aguardando()
                frmInventarioSortidos.DsInventario.inventario_sortido.Rows.Add()
                With frmInventarioSortidos.DsInventario.inventario_sortido(frmInventarioSortidos.DsInventario.inventario_sortido.Rows.Count - 1)
                    .Item("codbarras") = tbProdutos.Rows(wnl).Item("codbarras")
                    .Item("descricao_modelo") = stModelo.descr_modelo
                    .Item("cor_aux") = tbProdutos.Rows(wnl).Item("cor_aux")
                    .Item("descricao_tamanho") = tbProdutos.Rows(wnl).Item("tamanho_descricao")
                    .Item("cod_produto") = wn_codigoproduto
                    .Item("descricao_marca") = stModelo.descr_marca
                    .Item("codigo_modelo") = stModelo.cod_modelo
                    ' Both quantity columns start from the same estoque value.
                    .Item("qtde") = tbProdutos.Rows(wnl).Item("estoque")
                    .Item("qtde_estoque") = tbProdutos.Rows(wnl).Item("estoque")
                End With

                ' The variable is reused to search the model table. For example, marking two sizes
                ' of one model adds two product rows but only one model row.
                wnlinhacliente = -1
                For i As Integer = 0 To frmInventarioSortidos.DsInventario.modelos_inventario_unb.Rows.Count - 1
                    With frmInventarioSortidos.DsInventario.modelos_inventario_unb.Rows(i)
                        If .Item("codigo") = stModelo.cod_modelo Then
                            wnlinhacliente = i
                            Exit For
                        End If
                    End With
                Next
                If wnlinhacliente = -1 Then
                    frmInventarioSortidos.DsInventario.modelos_inventario_unb.Rows.Add()
                    With frmInventarioSortidos.DsInventario.modelos_inventario_unb.Rows(frmInventarioSortidos.DsInventario.modelos_inventario_unb.Rows.Count - 1)
                        .Item("codigo") = stModelo.cod_modelo
                        .Item("descricao") = stModelo.descr_modelo
                        .AcceptChanges()
                    End With
                End If

                fechar_aguardando()
                Return True
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(ex.Message)
                Return False
            End Try
        Else
            Return True
        End If

    End Function

End Class
