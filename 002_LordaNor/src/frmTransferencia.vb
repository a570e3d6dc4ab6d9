''' <summary>
''' Form that lists every color and size of the current model with its stock at an origin and a
''' destination store, takes quantities to transfer in a grid, and merges them into
''' frmTransferenciaIncluir.tbTransferencia_incluir. On load, carregar_dataset fetches the product
''' rows and the stock rows from the server, then the load handler copies each product's stock into
''' the two stock columns. Confirming commits the grid edit, validates through consiste_campos and
''' merges the rows. The form disposes itself on cancel, on a failed load and after a successful
''' merge.
''' </summary>
Public Class frmTransferencia

    ''' <summary>
    ''' Grid source, one row per product of the model; estoqueorigem, estoquedestino and transferir
    ''' arrive from the query as integer zeros and are then filled by the load handler and the user.
    ''' </summary>
    Dim tbqtd_transferencia As New DataTable
    ''' <summary>
    ''' Stock rows keyed by cod_produto and cod_loja, used only to fill the two stock columns of
    ''' tbqtd_transferencia.
    ''' </summary>
    Dim tbestoque As New DataTable

    Private Sub frmTransferencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        GridView1.Columns("estoqueorigem").Caption = "Estoque " + stOrigemDestino.origem_descr
        GridView1.Columns("estoquedestino").Caption = "Estoque " + stOrigemDestino.destino_descr
        ' A failed load has already shown its error, so the form just closes.
        If carregar_dataset() = False Then
            Dispose()
        Else
            ' Each product row scans the stock twice, once for the origin store and once for the
            ' destination, and Exit For keeps the first match; a product with no stock row for a
            ' store keeps its 0.
            For i As Integer = 0 To tbqtd_transferencia.Rows.Count - 1
                For n As Integer = 0 To tbestoque.Rows.Count - 1
                    Dim rw As DataRow = tbestoque.Rows(n)
                    If tbqtd_transferencia.Rows(i).Item("codigo") = rw.Item("cod_produto") And stOrigemDestino.origem = rw.Item("cod_loja") Then
                        tbqtd_transferencia.Rows(i).Item("estoqueorigem") = rw.Item("qtde")
                        Exit For
                    End If
                Next
                For n As Integer = 0 To tbestoque.Rows.Count - 1
                    Dim rw As DataRow = tbestoque.Rows(n)
                    If tbqtd_transferencia.Rows(i).Item("codigo") = rw.Item("cod_produto") And stOrigemDestino.destino = rw.Item("cod_loja") Then
                        tbqtd_transferencia.Rows(i).Item("estoquedestino") = rw.Item("qtde")
                        Exit For
                    End If
                Next
            Next
        End If
    End Sub

    Function carregar_dataset() As Boolean
        Dim tbtabelas As New DataTable("tabelas")
        Dim tbcampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        ' These six tables describe the SELECT (tables, fields, joins, filter, order, grouping)
        ' and are passed whole to select_tabelas_padrao_unica.
        tabelas_SELECT_criar(tbtabelas, tbcampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbtabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "tamanho.descricao")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codigo")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "produto.codbarras")
        ' The zero casts create integer columns in the returned table, so the grid can show stock
        ' and accept quantities without adding columns on the client.
        tabelas_SELECT_inserircampos(tbcampos, "produto", "CAST(0 AS int) AS estoqueorigem")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "CAST(0 AS int) AS estoquedestino")
        tabelas_SELECT_inserircampos(tbcampos, "produto", "CAST(0 AS int) AS transferir")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirwhere(tbwhere, "produto", "modelo.codigo", "Int", stModelo.cod_modelo, Today, "", 0F, False, "=")
        ' Sorting by color and then by size order keeps each color's sizes together in the grid.
        tabelas_SELECT_inserirorder(tborder, "produto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirorder(tborder, "produto", "tamanho.ordem")

        ' Both tables are cleared and then replaced by the ones the server returns.
        tbqtd_transferencia.Rows.Clear()
        tbestoque.Rows.Clear()
        Try
            exibir_aguardando()
            ' Access type "D" goes through WebServiceLocal; anything else uses the SOAP client
            ' returned by criar_obj_web(0), which replaces the instance created on the line
            ' before.
            If wc_tipoacesso = "D" Then
                tbqtd_transferencia = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbestoque = WebServiceLocal.dsEstoque_estoque_transferencia(wn_wregcliente, stOrigemDestino.origem, stOrigemDestino.destino, stModelo.cod_modelo)
            Else
                Dim ws1 As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ws1 = criar_obj_web(0)
                tbqtd_transferencia = ws1.select_tabelas_padrao_unica(wn_wregcliente, tbtabelas, tbcampos, tbwhere, tbjoin, tborder, tbgroup)
                tbestoque = ws1.dsEstoque_estoque_transferencia(wn_wregcliente, stOrigemDestino.origem, stOrigemDestino.destino, stModelo.cod_modelo)
            End If
            fechar_aguardando()
            ' An empty result in either table counts as a failure, so a model with no stock rows
            ' at all cannot be opened for transfer.
            If tb_Vazia(tbqtd_transferencia) Or tb_Vazia(tbestoque) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            QtdtransferenciaBindingSource.DataSource = tbqtd_transferencia
            estoqueBindingSource.DataSource = tbestoque
            Return True
        Catch ex As Exception
            ' The wait indicator is closed on the error path too, before the message is shown.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' EndEdit pushes the cell still being edited into the table, so validation and the merge
        ' see the last typed quantity.
        QtdtransferenciaBindingSource.EndEdit()
        If consiste_campos() = False Then Exit Sub

        ' The form stays open if the user declines or the merge fails.
        If transferencia_chamada_frmTransferenciaIncluir() Then
            Dispose()
        End If
    End Sub

    Function transferencia_chamada_frmTransferenciaIncluir() As Boolean
        If confirma("Confirmar", "Confirma inclusão dos produtos ?") = False Then
            Return False
        End If
        Try
            For i As Integer = 0 To tbqtd_transferencia.Rows.Count - 1
                ' Only rows with a non-zero quantity are merged; negative values pass this test
                ' too.
                If tbqtd_transferencia.Rows(i).Item("transferir") <> 0 Then
                    Dim nLinha As Integer = -1
                    ' Linear search by product code, so a product already in the target table is
                    ' updated instead of being added again.
                    For n As Integer = 0 To frmTransferenciaIncluir.tbTransferencia_incluir.Rows.Count - 1
                        Dim rw As DataRow = frmTransferenciaIncluir.tbTransferencia_incluir.Rows(n)
                        If rw.Item("cod_produto") = tbqtd_transferencia.Rows(i).Item("codigo") Then
                            nLinha = n
                            Exit For
                        End If
                    Next
                    If nLinha = -1 Then
                        ' A new product gets a row that copies description, color, price, size,
                        ' both stock figures and the quantity.
                        frmTransferenciaIncluir.tbTransferencia_incluir.Rows.Add()
                        With frmTransferenciaIncluir.tbTransferencia_incluir(frmTransferenciaIncluir.tbTransferencia_incluir.Rows.Count - 1)
                            .Item("codbarras") = tbqtd_transferencia.Rows(i).Item("codbarras")
                            .Item("descricao_modelo") = stModelo.descr_modelo
                            .Item("cor_aux") = tbqtd_transferencia.Rows(i).Item("cor_aux")
                            .Item("precovenda") = tbqtd_transferencia.Rows(i).Item("precovenda")
                            .Item("descricao_tamanho") = tbqtd_transferencia.Rows(i).Item("descricao")
                            .Item("cod_produto") = tbqtd_transferencia.Rows(i).Item("codigo")
                            .Item("estoqueorigem") = tbqtd_transferencia.Rows(i).Item("estoqueorigem")
                            .Item("estoquedestino") = tbqtd_transferencia.Rows(i).Item("estoquedestino")
                            .Item("transferir") = tbqtd_transferencia.Rows(i).Item("transferir")
                        End With
                    Else
                        With frmTransferenciaIncluir.tbTransferencia_incluir(nLinha)
                            ' An existing line accumulates the quantity: 3 already listed plus 2
                            ' entered here gives 5, while its stock figures keep their earlier
                            ' values.
                            .Item("transferir") = .Item("transferir") + tbqtd_transferencia.Rows(i).Item("transferir")
                        End With
                    End If
                End If
            Next
            ' AcceptChanges marks the merged rows as unchanged in the target table.
            frmTransferenciaIncluir.tbTransferencia_incluir.AcceptChanges()
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function consiste_campos() As Boolean
        ' The column's summary value is read as the total typed; a total of 0 means nothing was
        ' entered.
        If GridView1.Columns("transferir").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade a ser enviada.")
            Return False
        Else
            For i As Integer = 0 To tbqtd_transferencia.Rows.Count - 1
                With tbqtd_transferencia.Rows(i)
                    ' Exceeding origin stock is allowed but needs confirmation per row: transferir
                    ' 5 against estoqueorigem 3 asks, and declining any one stops the whole
                    ' confirmation.
                    If .Item("transferir") > .Item("estoqueorigem") Then
                        If confirma("Quantidade", "Quantidade a Transferir maior que Estoque da Loja de Origem, Cor: " & .Item("cor_aux") & " - Tamanho: " & .Item("descricao") & ". Confirma ?") = False Then
                            Return False
                        End If
                    End If
                End With
            Next
            Return True
        End If
    End Function

End Class
