Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraNavBar

Partial Public Class frmInventario
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds DsInventario.agrupado from the rows in DsInventario.leitura, with one row per
    ''' cod_produto and the quantities added together. It also builds modelos_inventario_unb from
    ''' the distinct models that were read. For inventory types 1 and 3 it then adds every model the
    ''' server reports as having stock. It returns False if the user declines the warning, if the
    ''' server table comes back empty or if any exception occurs, and True otherwise.
    ''' </summary>
    Public Function agrupar_produtos() As Boolean

        Dim wn_encontrou_erro As Boolean = False
        ' Starts at 1 so that only quantities above 1 raise the warning. Readings of 1 and 1 give
        ' no message, while a single reading of 3 adds "Maior quantidade lida: 3".
        Dim wn_maior_qtde As Integer = 1
        Dim wn_erro As String = ""


        ' The targets are emptied first so that each call rebuilds them from scratch instead of
        ' adding to an earlier grouping.
        DsInventario.agrupado.Rows.Clear()
        DsInventario.modelos_inventario_unb.Rows.Clear()
        cmdEfetivarINventario.Enabled = False

        ' Emptied here and later replaced by the server's table when the type is 1 or 3; for other
        ' types it stays empty.
        tbModelos_com_estoque.Rows.Clear()


        Try

            exibir_aguardando()
            Dim wn_indice As Integer
            Dim wn_ind As Integer
            Dim rw_ As DataRow


            ' This first pass only inspects the readings, collecting the largest qtde and whether
            ' any row carries the error flag; no row is changed.
            For wn_indice = 0 To DsInventario.leitura.Rows.Count - 1 Step 1
                rw_ = DsInventario.leitura.Rows(wn_indice)
                If rw_("qtde") > wn_maior_qtde Then wn_maior_qtde = rw_("qtde")
                If rw_("cor_erro") = "1" Then wn_encontrou_erro = True
            Next

            If wn_maior_qtde > 1 Or wn_encontrou_erro = True Then

                If wn_encontrou_erro = True Then wn_erro = "Existem produtos com erro de leitura ou não encontrados." & vbCrLf
                If wn_maior_qtde > 1 Then wn_erro = wn_erro & "Maior quantidade lida: " & wn_maior_qtde

            End If

            ' The wait display is closed before the confirmation dialog and reopened afterwards
            ' for the grouping pass.
            fechar_aguardando()
            If wn_erro <> "" Then
                wn_erro = wn_erro & vbCrLf & vbCrLf & "Deseja continuar ?"
                ' Declining returns False before anything is grouped, so agrupado and the model
                ' table stay empty from the clears above.
                If Not confirma("Erro", wn_erro) Then
                    Return False
                End If
            End If

            exibir_aguardando()
            For wn_indice = 0 To DsInventario.leitura.Rows.Count - 1 Step 1

                rw_ = DsInventario.leitura.Rows(wn_indice)

                ' Rows with qtde 0 are skipped, and so are rows whose cor_erro is anything other
                ' than "0". Negative quantities pass this test and lower the summed total.
                If rw_("qtde") <> 0 And rw_("cor_erro") = "0" Then

                    Dim rowAgrupado As DataRow
                    Dim wn_rowAgrupado As Integer = -1


                    ' Linear search over the grouped rows, so the cost grows with the number of
                    ' readings times the number of distinct products.
                    For wn_ind = 0 To DsInventario.agrupado.Rows.Count - 1 Step 1
                        If rw_("cod_produto") = DsInventario.agrupado.Rows(wn_ind)("cod_produto") Then
                            wn_rowAgrupado = wn_ind
                            Exit For
                        End If
                    Next

                    ' The first reading of a product supplies all descriptive columns, including
                    ' lote and arquivo; later readings only add their qtde. For example, two
                    ' readings of product 7 with qtde 2 and 3 give one row with qtde 5 and the
                    ' lote of the first reading.
                    If wn_rowAgrupado = -1 Then
                        DsInventario.agrupado.Rows.Add()
                        wn_rowAgrupado = DsInventario.agrupado.Rows.Count - 1
                        Dim rw As DataRow = DsInventario.agrupado.Rows(wn_rowAgrupado)
                        rw("cod_produto") = DsInventario.leitura.Rows(wn_indice)("cod_produto")
                        rw("codigoleitura") = DsInventario.leitura.Rows(wn_indice)("codigoleitura")

                        rw("lote") = DsInventario.leitura.Rows(wn_indice)("lote")
                        rw("arquivo") = DsInventario.leitura.Rows(wn_indice)("arquivo")
                        rw("modelo") = DsInventario.leitura.Rows(wn_indice)("modelo")
                        rw("coraux") = DsInventario.leitura.Rows(wn_indice)("coraux")
                        rw("cod_marca") = DsInventario.leitura.Rows(wn_indice)("cod_marca")
                        rw("cod_categoria") = DsInventario.leitura.Rows(wn_indice)("cod_categoria")
                        rw("cod_grupo") = DsInventario.leitura.Rows(wn_indice)("cod_grupo")
                        rw("cod_cor") = DsInventario.leitura.Rows(wn_indice)("cod_cor")
                        rw("cod_tamanho") = DsInventario.leitura.Rows(wn_indice)("cod_tamanho")
                        rw("cod_modelo") = DsInventario.leitura.Rows(wn_indice)("cod_modelo")
                        rw("qtde") = DsInventario.leitura.Rows(wn_indice)("qtde")
                        rw("codbarras") = DsInventario.leitura.Rows(wn_indice)("codbarras")
                        rw("codproprio") = DsInventario.leitura.Rows(wn_indice)("codproprio")

                    Else
                        Dim rw As DataRow = DsInventario.agrupado.Rows(wn_rowAgrupado)
                        rw("qtde") = rw("qtde") + DsInventario.leitura.Rows(wn_indice)("qtde")
                    End If

                    ' The same index variable is reset and reused for the model search.
                    wn_rowAgrupado = -1

                    'INSERINDO MODELO
                    For wn_ind = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1 Step 1
                        ' Models are keyed by cod_modelo and store the description and brand from
                        ' the first reading of that model.
                        If rw_("cod_modelo") = DsInventario.modelos_inventario_unb.Rows(wn_ind)("codigo") Then
                            wn_rowAgrupado = wn_ind
                            Exit For
                        End If
                    Next

                    If wn_rowAgrupado = -1 Then
                        DsInventario.modelos_inventario_unb.Rows.Add()
                        wn_rowAgrupado = DsInventario.modelos_inventario_unb.Rows.Count - 1
                        Dim rw As DataRow = DsInventario.modelos_inventario_unb.Rows(wn_rowAgrupado)
                        rw("codigo") = DsInventario.leitura.Rows(wn_indice)("cod_modelo")
                        rw("descricao") = DsInventario.leitura.Rows(wn_indice)("modelo")
                        rw("cod_marca") = DsInventario.leitura.Rows(wn_indice)("cod_marca")
                    End If

                End If

            Next

            ' Marks the grouped rows as Unchanged; rows added later by
            ' inserir_produto_nao_encontrado_inventario are not accepted.
            DsInventario.agrupado.AcceptChanges()

            'INSERINDO MODELO COM ESTOQUE
            If VariaveisPublicas.stInventario.tipo = 1 Or VariaveisPublicas.stInventario.tipo = 3 Then 'Todas as marcas e por marca

                Select Case VariaveisPublicas.stInventario.tipo
                    Case 1 'Todas as marcas
                        ' With access type "D" the local service object is called directly;
                        ' otherwise a SOAP client is obtained from criar_obj_web, and the client
                        ' created with New is replaced by that result.
                        If wc_tipoacesso = "D" Then
                            tbModelos_com_estoque = WebServiceLocal.dsInventario_modelos_com_estoque(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
                        Else
                            Dim wsPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                            wsPadrao = criar_obj_web(0)
                            tbModelos_com_estoque = wsPadrao.dsInventario_modelos_com_estoque(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
                        End If

                    Case 3 'Por Marca
                        If wc_tipoacesso = "D" Then
                            tbModelos_com_estoque = WebServiceLocal.dsInventario_modelos_com_estoque_marca(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stMarca.codigo)
                        Else
                            Dim wsPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                            wsPadrao = criar_obj_web(0)
                            tbModelos_com_estoque = wsPadrao.dsInventario_modelos_com_estoque_marca(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stMarca.codigo)
                        End If

                    Case 4 'Por Categoria
                        If wc_tipoacesso = "D" Then
                            tbModelos_com_estoque = WebServiceLocal.dsInventario_modelos_com_estoque_categoria(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stMarca.codigo)
                        Else
                            Dim wsPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                            wsPadrao = criar_obj_web(0)
                            tbModelos_com_estoque = wsPadrao.dsInventario_modelos_com_estoque_categoria(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stMarca.codigo)
                        End If

                End Select


                ' An empty server result aborts with False, but agrupado keeps the grouping
                ' already built in this call.
                If Rotinas.tb_Vazia(tbModelos_com_estoque) Then
                    fechar_aguardando()
                    erro_comum("Não foi possível carregar tabelas do Servidor.")
                    Return False
                End If

                ' The grid bound to modeloscomestoqueBindingSource shows the server's list of
                ' models with stock.
                modeloscomestoqueBindingSource.DataSource = tbModelos_com_estoque

                ' Adds the server's models to the model list only where their codigo is not
                ' already present, so the list becomes the models read plus the models with stock,
                ' without duplicates.
                For wn_indice = 0 To tbModelos_com_estoque.Rows.Count - 1 Step 1
                    rw_ = tbModelos_com_estoque.Rows(wn_indice)
                    Dim wn_rowAgrupado As Integer = -1

                    For wn_ind = 0 To DsInventario.modelos_inventario_unb.Rows.Count - 1 Step 1
                        If rw_("codigo") = DsInventario.modelos_inventario_unb.Rows(wn_ind)("codigo") Then
                            wn_rowAgrupado = wn_ind
                            Exit For
                        End If
                    Next

                    If wn_rowAgrupado = -1 Then
                        DsInventario.modelos_inventario_unb.Rows.Add()
                        wn_rowAgrupado = DsInventario.modelos_inventario_unb.Rows.Count - 1
                        Dim rw As DataRow = DsInventario.modelos_inventario_unb.Rows(wn_rowAgrupado)
                        rw("codigo") = tbModelos_com_estoque.Rows(wn_indice)("codigo")
                        rw("descricao") = tbModelos_com_estoque.Rows(wn_indice)("descricao")
                        rw("cod_marca") = tbModelos_com_estoque.Rows(wn_indice)("cod_marca")
                    End If
                Next

            End If


            fechar_aguardando()

            Return True
        Catch ex As Exception
            fechar_aguardando()
            DsInventario.agrupado.Rows.Clear()
            DsInventario.modelos_inventario_unb.Rows.Clear()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navCarregarArquivo_LinkClicked(sender As Object, e As NavBarLinkEventArgs)
        frmCarregaLote.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks to remove readings of other brands when any exist. Rows with a null cod_marca never
    ''' count as different and are never deleted. It returns True when nothing differs or when the
    ''' user accepts the removal, and False only when the user declines.
    ''' </summary>
    Public Function mensagem_alerta_marca_diferente(wn_codmarca As Integer) As Boolean

        Dim rw_ As DataRow
        Dim wn_indice As Integer
        Dim wn_encontrou As Boolean = False


        ' Stops at the first reading whose brand differs, because one mismatch is enough to ask.
        For wn_indice = 0 To DsInventario.leitura.Rows.Count - 1 Step 1
            rw_ = DsInventario.leitura.Rows(wn_indice)

            If Not IsDBNull(rw_("cod_marca")) Then
                If rw_("cod_marca") <> wn_codmarca Then
                    wn_encontrou = True
                    Exit For
                End If
            End If
        Next

        If wn_encontrou = True Then
            If confirma("Marca Diferente", "Existem produtos diferentes da MARCA SELECIONADA e serão apagados da lista. Deseja continuar?") = True Then
                ' The loop walks from the end, so a deleted row that leaves Rows does not shift
                ' the indices still to be visited.
                For wn_indice = DsInventario.leitura.Rows.Count - 1 To 0 Step -1
                    rw_ = DsInventario.leitura.Rows(wn_indice)

                    If Not IsDBNull(rw_("cod_marca")) Then
                        If rw_("cod_marca") <> wn_codmarca Then
                            rw_.Delete()
                        End If
                    End If
                Next
                Return True
            Else
                Return False

            End If
        Else
            Return True

        End If

    End Function

    ''' <summary>
    ''' Works exactly like the brand check, but compares cod_categoria against the chosen category;
    ''' null categories are kept.
    ''' </summary>
    Public Function mensagem_alerta_categoria_diferente(wn_codcategoria As Integer) As Boolean

        Dim rw_ As DataRow
        Dim wn_indice As Integer
        Dim wn_encontrou As Boolean = False


        For wn_indice = 0 To DsInventario.leitura.Rows.Count - 1 Step 1
            rw_ = DsInventario.leitura.Rows(wn_indice)

            If Not IsDBNull(rw_("cod_categoria")) Then
                If rw_("cod_categoria") <> wn_codcategoria Then
                    wn_encontrou = True
                    Exit For
                End If
            End If
        Next

        If wn_encontrou = True Then
            If confirma("Categoria Diferente", "Existem produtos diferentes da CATEGORIA SELECIONADA e serão apagados da lista. Deseja continuar?") = True Then
                For wn_indice = DsInventario.leitura.Rows.Count - 1 To 0 Step -1
                    rw_ = DsInventario.leitura.Rows(wn_indice)

                    If Not IsDBNull(rw_("cod_categoria")) Then
                        If rw_("cod_categoria") <> wn_codcategoria Then
                            rw_.Delete()
                        End If
                    End If
                Next
                Return True
            Else
                Return False

            End If
        Else
            Return True

        End If

    End Function

    ''' <summary>
    ''' For an initial inventory there is no stock to compare against, so each grouped row's stock
    ''' quantity is set to its counted quantity and every difference becomes zero. It returns False
    ''' only when the user declines.
    ''' </summary>
    Public Function comparar_modelo_inventario_inicial() As Boolean

        If Not confirma("Comparar", "Confirma Inventário Inicial ?") = True Then
            Return False
        End If

        exibir_aguardando()
        Dim wn_indice As Integer
        For wn_indice = 0 To DsInventario.agrupado.Rows.Count - 1 Step 1
            With DsInventario.agrupado.Rows(wn_indice)
                .Item("qtde_estoque") = .Item("qtde")
            End With
        Next
        fechar_aguardando()
        Return True
    End Function

    ''' <summary>
    ''' Asks the server for the products of this inventory with their stock quantities and copies
    ''' those into qtde_estoque of matching grouped rows. Products that have stock but were not read
    ''' are then appended through inserir_produto_nao_encontrado_inventario with a counted quantity
    ''' of 0. Any server failure or empty result returns False.
    ''' </summary>
    Public Function comparar_modelo_inventario_padrao() As Boolean
        If Not confirma("Comparar", "Confirma comparação entre o inventário e estoque ?") = True Then
            Return False
        End If
        Dim tb_ProdutosInventario As New DataTable


        exibir_aguardando()

        'ORGANIZA MODELO PARA PODER FAZER A COMPARAÇÃO NO SERVIDOR
        Dim modelo_inventario_array As New DataTable("modelos_inventario_unb")
        ' For type 1 the table sent keeps only its name and no rows; for other types a copy of the
        ' model list built by agrupar_produtos is sent, so agrupar_produtos must run first.
        If VariaveisPublicas.stInventario.tipo <> 1 Then
            modelo_inventario_array = DsInventario.modelos_inventario_unb.Copy
        End If

        'CARREGA MODELO COM PRODUTOS MARCADOS
        Dim wn_ok As Boolean = True


        Try

            If wc_tipoacesso = "D" Then
                tb_ProdutosInventario = WebServiceLocal.frmInventario_produtos_inventario_Servidor_com_marca(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stInventario.tipo, modelo_inventario_array, VariaveisPublicas.stMarca.codigo)
            Else
                Dim wsPadraoModelo As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsPadraoModelo = criar_obj_web(30)
                tb_ProdutosInventario = wsPadraoModelo.frmInventario_produtos_inventario_Servidor_com_marca(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, VariaveisPublicas.stInventario.tipo, modelo_inventario_array, VariaveisPublicas.stMarca.codigo)
            End If

        Catch ex As Exception
            wn_ok = False
        End Try

        fechar_aguardando()

        If wn_ok = False Then
            erro_comum("Não foi possível carregar os produtos para inventário.")
            Return False
        End If

        If tb_Vazia(tb_ProdutosInventario) Then
            erro_comum("Não foi possível carregar os produtos para inventário.")
            Return False
        End If

        ' Collects the stock products that were not read, with the server's quantity, to be looked
        ' up and appended afterwards.
        Dim tbProdutosIncluir As New DataTable("produtosincluir")
        tbProdutosIncluir.Columns.Add("cod_produto", GetType(Integer))
        tbProdutosIncluir.Columns.Add("qtde", GetType(Integer))

        Dim wn_encontrou As Boolean
        Dim wn_indice As Integer
        Dim wn_ind As Integer

        exibir_aguardando()
        Try
            For wn_indice = 0 To tb_ProdutosInventario.Rows.Count - 1 Step 1
                With tb_ProdutosInventario.Rows(wn_indice)
                    wn_encontrou = False

                    For wn_ind = 0 To DsInventario.agrupado.Rows.Count - 1 Step 1
                        ' A matched product gets the server quantity as its stock figure. Grouped
                        ' rows with no match on the server keep whatever qtde_estoque they already
                        ' had.
                        If .Item("cod_produto") = DsInventario.agrupado.Rows(wn_ind).Item("cod_produto") Then
                            DsInventario.agrupado.Rows(wn_ind).Item("qtde_estoque") = .Item("qtde")
                            wn_encontrou = True
                            Exit For
                        End If
                    Next

                    ' Unread products with a stock of 0 are skipped because they produce no
                    ' difference. For example, product 9 with stock 4 that was never read is
                    ' queued with qtde 4, and it later appears with qtde 0 and qtde_estoque 4.
                    If wn_encontrou = False Then
                        'AUMENTA TABELA PRODUTOS COM QTDE = 0
                        If .Item("qtde") <> 0 Then
                            tbProdutosIncluir.Rows.Add()
                            tbProdutosIncluir.Rows(tbProdutosIncluir.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                            tbProdutosIncluir.Rows(tbProdutosIncluir.Rows.Count - 1).Item("qtde") = .Item("qtde")
                        End If
                    End If
                End With
            Next

            'INSERE PRODUTOS NÃO ENCONTRADOS LIDOS NO INVENTÀRIO E MARCADOS NO INVENTÁRIO INICIAL, 
            'COMO QTDE ZERO NA LEITURA
            Dim wn_inserir As Boolean = inserir_produto_nao_encontrado_inventario(tbProdutosIncluir)
            ' A failed lookup cancels the comparison with False, although the stock quantities
            ' already copied into agrupado stay in place.
            If wn_inserir = False Then
                fechar_aguardando()
                mensagem("Atenção", "Não foi possível acessar o Servidor. Invetário cancelado.")
                Return False
            End If

            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Sends the queued codes and quantities to the server and appends one grouped row for each
    ''' returned row. It returns False if the call throws or if the result is empty; no rows are
    ''' added in either case.
    ''' </summary>
    Public Function inserir_produto_nao_encontrado_inventario(tbProdutosIncluir As DataTable) As Boolean

        Dim tbProdutos As New DataTable
        Dim wc_descricao As String = ""
        Dim wn_indice As Integer


        Try

            If wc_tipoacesso = "D" Then
                tbProdutos = WebServiceLocal.frmInventario_LerProdutoCodigo(VariaveisPublicas.wn_wregcliente, tbProdutosIncluir)
            Else
                Dim wsPadrao As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsPadrao = criar_obj_web(0)
                tbProdutos = wsPadrao.frmInventario_LerProdutoCodigo(VariaveisPublicas.wn_wregcliente, tbProdutosIncluir)
            End If

        Catch ex As Exception
            Return False
        End Try


        If tb_Vazia(tbProdutos) Then Return False

        For wn_indice = 0 To tbProdutos.Rows.Count - 1 Step 1
            DsInventario.agrupado.Rows.Add()
            With DsInventario.agrupado.Rows(DsInventario.agrupado.Rows.Count - 1)
                ' A row found on the server gets all of its descriptive columns, the fixed lote
                ' "MATRIZ" and arquivo "SEM ARQUIVO", a counted qtde of 0, and the server's qtde
                ' as its stock.
                If tbProdutos.Rows(wn_indice).Item("cor_erro") = "0" Then
                    .Item("codigoleitura") = ""
                    .Item("lote") = "MATRIZ"
                    .Item("arquivo") = "SEM ARQUIVO"
                    .Item("modelo") = tbProdutos.Rows(wn_indice).Item("modelo")
                    .Item("coraux") = tbProdutos.Rows(wn_indice).Item("coraux")
                    .Item("cod_marca") = tbProdutos.Rows(wn_indice).Item("cod_marca")
                    .Item("cod_categoria") = tbProdutos.Rows(wn_indice).Item("cod_categoria")
                    .Item("cod_grupo") = tbProdutos.Rows(wn_indice).Item("cod_grupo")
                    .Item("cod_cor") = tbProdutos.Rows(wn_indice).Item("cod_cor")
                    .Item("cod_tamanho") = tbProdutos.Rows(wn_indice).Item("cod_tamanho")
                    .Item("cod_modelo") = tbProdutos.Rows(wn_indice).Item("cod_modelo")
                    .Item("cod_produto") = tbProdutos.Rows(wn_indice).Item("cod_produto")
                    .Item("codbarras") = tbProdutos.Rows(wn_indice).Item("codbarras")
                    .Item("codproprio") = tbProdutos.Rows(wn_indice).Item("codproprio")
                    .Item("qtde") = 0
                    .Item("qtde_estoque") = tbProdutos.Rows(wn_indice).Item("qtde")
                Else
                    ' A row not found on the server only gets the marker description and qtde 0,
                    ' with no cod_produto and no stock quantity.
                    .Item("modelo") = "PRODUTO NÃO ENCONTRADO"
                    .Item("qtde") = 0
                End If
            End With

        Next

        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' The start date is shown in short date format ("d"), and declining leaves the movement
        ' table untouched.
        If Not confirma("Movimento", "Deseja carregar movimento a partir de " & Format(dtMovimento.DateTime, "d") & " ?") Then Return

        carrega_movimento_data()

    End Sub

    ''' <summary>
    ''' Queries estoquecc joined to produto for the barcode and quantity of each movement of the
    ''' current store since the chosen date, always excluding types 15 and 16. The checkboxes can
    ''' exclude further types. The results are written to DsInventario.movimento as "codbarras;qtde"
    ''' text lines. It returns False on an empty result or an exception.
    ''' </summary>
    Public Function carrega_movimento_data() As Boolean

        Dim tb_tabelas As New DataTable("tabelas")
        Dim tb_campos As New DataTable("campos")
        Dim tb_join As New DataTable("join")
        Dim tb_where As New DataTable("where")
        Dim tb_ordem As New DataTable("order")
        Dim tb_group As New DataTable("group")
        Const tabela As String = "estoquecc"

        ' The SELECT is described as rows in six tables (tables, fields, joins, conditions, order,
        ' grouping) that the server turns into a query; order and grouping stay empty here.
        tabelas_SELECT_criar(tb_tabelas, tb_campos, tb_join, tb_where, tb_ordem, tb_group)
        tabelas_SELECT_inserirtabela(tb_tabelas, tabela, tabela, 0)

        tabelas_SELECT_inserircampos(tb_campos, tabela, "produto.codbarras")
        tabelas_SELECT_inserircampos(tb_campos, tabela, "qtde")

        tabelas_SELECT_inserirjoin(tb_join, tabela, "inner join produto on estoquecc.cod_produto=produto.codigo")
        ' Only movements dated on or after the chosen date are loaded.
        tabelas_SELECT_inserirwhere(tb_where, tabela, "dtmovimento", "Date", 0, dtMovimento.DateTime, "", 0, False, ">=")
        tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_loja", "Int", VariaveisPublicas.stLoja.codigo, Today, "", 0, False, "=")

        'tipos: (15) inventário e Zeragem, (16) F15, (1) venda e (10) melhor preço
        tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 15, Today, "", 0, False, "<>")
        tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 16, Today, "", 0, False, "<>")

        If chkIgnorarVenda.Checked Then
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 1, Today, "", 0, False, "<>")
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 10, Today, "", 0, False, "<>")
        End If

        ' With this option checked, movement types 5 and 6 are also excluded.
        If chkIgnorarTransferencia.Checked Then
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 5, Today, "", 0, False, "<>")
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 6, Today, "", 0, False, "<>")
        End If

        'tiPOS: (4) E 7
        If chkIgnorarRecebimento.Checked Then
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 4, Today, "", 0, False, "<>")
            tabelas_SELECT_inserirwhere(tb_where, tabela, "cod_tipo", "Int", 7, Today, "", 0, False, "<>")
        End If

        ' Emptied before the query, so a failed or empty query leaves no old lines behind.
        DsInventario.movimento.Rows.Clear()

        Dim tb As New DataTable

        Try
            exibir_aguardando()

            If wc_tipoacesso = "D" Then
                tb = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_ordem, tb_group)
            Else
                Dim wsRetaguarda As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsRetaguarda = criar_obj_web(0)
                tb = wsRetaguarda.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb_tabelas, tb_campos, tb_where, tb_join, tb_ordem, tb_group)
            End If

            ' Closed before the result check; the catch also closes it for failures thrown by the
            ' call.
            fechar_aguardando()

            If tb_Vazia(tb) Then
                erro_comum("Não foi possível processar consulta.")
                Return False
            End If

            For wn_indice As Integer = 0 To tb.Rows.Count - 1 Step 1
                DsInventario.movimento.Rows.Add()
                ' Indexing the new row by wn_indice is correct only because movimento was emptied
                ' above, so each added row lands at that index.
                With DsInventario.movimento.Rows(wn_indice)
                    ' Str puts a leading space before non-negative numbers and Trim removes it.
                    ' Barcode 789 with qtde 12 gives "789;12", and qtde -3 gives "789;-3".
                    .Item("texto") = tb.Rows(wn_indice).Item("codbarras") & ";" & Trim(Str(tb.Rows(wn_indice).Item("qtde")))
                End With
            Next

            ' Marks the loaded lines as Unchanged once all of them have been added.
            DsInventario.movimento.AcceptChanges()

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub fraSistemaAnterior_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraSistemaAnterior.CustomButtonClick
        frmInventarioSistemaAnterior.ShowDialog()
    End Sub

    Private Sub cmdCarregarArquivo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdCarregarArquivo.ItemClick
        frmCarregaLote.ShowDialog()
    End Sub

End Class
