' Lets the user review and save bulk sale-price changes for stock items. On load it fetches active
' stores, a parameter row and an open-order table, from the local web service or the SOAP client
' depending on the access type. It then copies into an editable grid every row of the calling
' stock form that has a pending new price. On confirm it rebuilds the list of changes and sends it
' to the server together with the store codes. On success it writes the new prices back into the
' caller's table and clears their pending values.
Imports DevExpress.XtraEditors

Public Class frmCR_EstoqueAlteracaoPrecosMassa

    ''' <summary>
    ''' Grid-bound working table with one row per product colour that has a pending price change;
    ''' its columns are created once by criar_tabela_provisoria.
    ''' </summary>
    Dim tbAltera As New DataTable("alteracao")
    Dim tbloja As New DataTable
    Dim tbPedidoAbertoProduto As New DataTable
    Dim tbParametros As New DataTable

    ''' <summary>
    ''' Any failing step disposes the form. Products are loaded and lookups bound only when the form
    ''' was opened from frmCR_Estoque; otherwise the grid stays empty.
    ''' </summary>
    Private Sub frmCR_EstoqueAlteracaoPrecosMassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Server tables must be loaded first, because confirmation later reads tbloja,
        ' tbParametros and tbPedidoAbertoProduto.
        If carrega_datasets() = False Then Me.Dispose() : Exit Sub

        criar_tabela_provisoria()

        Select Case wc_nomeform

            Case "frmCR_Estoque"

                If carregar_produtos_estoquegeral() = False Then Me.Dispose() : Exit Sub

                MarcaBindingSource.DataSource = frmCR_Estoque.dsTabelas.Tables("marca")
                GeneroBindingSource.DataSource = frmCR_Estoque.dsTabelas.Tables("genero")
                CategoriaBindingSource.DataSource = frmCR_Estoque.dsTabelas.Tables("categoria")
                EstoquegeralnovoBindingSource.DataSource = tbAltera

        End Select

    End Sub

    Public Function carrega_datasets() As Boolean

        ' Rows are cleared, then each table is replaced by the object the service call returns.
        tbloja.Rows.Clear()

        tbParametros.Rows.Clear()

        tbPedidoAbertoProduto.Rows.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" goes through WebServiceLocal; any other value builds a SOAP client
            ' with criar_obj_web(0). Both branches make the same three calls with the same
            ' arguments.
            If wc_tipoacesso = "D" Then
                tbloja = WebServiceLocal.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = WebServiceLocal.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "alteraprecoauto", "codigo", "")
                tbPedidoAbertoProduto = WebServiceLocal.dsProduto_produto_em_pedido_aberto(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim APIWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : APIWeb = criar_obj_web(0)
                tbloja = APIWeb.dsCadastros_loja_resumo_ativas(wn_wregcliente)
                tbParametros = APIWeb.carrega_cadastro_padrao_campos(wn_wregcliente, "parametros", "alteraprecoauto", "codigo", "")
                tbPedidoAbertoProduto = APIWeb.dsProduto_produto_em_pedido_aberto(wn_wregcliente, stModelo.cod_modelo)
            End If

            fechar_aguardando()

            ' If tb_Vazia reports any of the three tables empty, loading fails, and this includes
            ' the open-order table.
            If tb_Vazia(tbloja) Or tb_Vazia(tbParametros) Or tb_Vazia(tbPedidoAbertoProduto) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' The wait dialog is closed on error too, so it does not stay on screen over the error
            ' message.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Public Function criar_tabela_provisoria() As Boolean

        ' Columns are added only on the first call; later calls just clear rows, since adding a
        ' column name twice would throw.
        If tbAltera.Columns.Count = 0 Then

            tbAltera.Columns.Add("codigo_modelocor", GetType(Integer))

            tbAltera.Columns.Add("cod_marca", GetType(Integer))

            tbAltera.Columns.Add("modelo_descricao", GetType(String))
            tbAltera.Columns.Add("cod_genero", GetType(Integer))
            tbAltera.Columns.Add("cod_categoria", GetType(Integer))
            tbAltera.Columns.Add("cor_aux", GetType(String))

            tbAltera.Columns.Add("precovenda", GetType(Single))
            tbAltera.Columns.Add("precocusto", GetType(Single))

            tbAltera.Columns.Add("unb_novoprecovenda", GetType(Single))

        Else

            tbAltera.Rows.Clear()
        End If

        Return True

    End Function

    ''' <summary>
    ''' A caller row is copied only when unb_novoprecovenda is not null, not zero and differs from
    ''' precovenda. With precovenda 10: new 12 is copied, new 10 and new 0 are skipped.
    ''' </summary>
    Public Function carregar_produtos_estoquegeral() As Boolean

        Dim i As Integer

        For i = 0 To frmCR_Estoque.tbestoque_por_marca.Rows.Count - 1

            With frmCR_Estoque.tbestoque_por_marca.Rows(i)

                If Not IsDBNull(.Item("unb_novoprecovenda")) Then


                    If .Item("unb_novoprecovenda") <> 0 Then

                        If .Item("unb_novoprecovenda") <> .Item("precovenda") Then

                            inserir_registro(.Item("codigo_modelocor"), .Item("cod_marca"), .Item("modelo_descricao"), .Item("cod_genero"), .Item("cod_categoria"), .Item("cor_aux"), .Item("precovenda"), .Item("unb_novoprecovenda"), .Item("precocusto"))

                        End If
                    End If

                End If


            End With

        Next

        ' Returning False here makes Load dispose the form.
        If tbAltera.Rows.Count = 0 Then
            mensagem("Atenção", "Não existem preços informados para alteração.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Appends an empty row and fills the last row. The arguments list the new price before cost,
    ''' unlike the column order, so callers must match this parameter order.
    ''' </summary>
    Public Function inserir_registro(wn_codigo_modelocor As Integer, wn_cod_marca As Integer, wc_modelo_descricao As String, wn_cod_genero As Integer, wn_cod_categoria As Integer, wc_cor_aux As String, wn_precovenda As Single, wn_unb_novoprecovenda As Single, wn_precocusto As Single) As Boolean

        tbAltera.Rows.Add()

        With tbAltera.Rows(tbAltera.Rows.Count - 1)
            .Item("codigo_modelocor") = wn_codigo_modelocor
            .Item("cod_marca") = wn_cod_marca
            .Item("modelo_descricao") = wc_modelo_descricao
            .Item("cod_genero") = wn_cod_genero
            .Item("cod_categoria") = wn_cod_categoria
            .Item("cor_aux") = wc_cor_aux

            .Item("precovenda") = wn_precovenda
            .Item("unb_novoprecovenda") = wn_unb_novoprecovenda

            .Item("precocusto") = wn_precocusto

        End With

        Return True

    End Function

    Private Sub cmdConfirma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdConfirma.ItemClick

        ' Commits any cell still being edited, so the last typed price is in tbAltera before it is
        ' read.
        EstoquegeralnovoBindingSource.EndEdit()
        GridView1.PostEditor()

        Dim i As Integer

        'lojas
        Dim tblojas As New DataTable("lojas")

        tblojas.Columns.Add("codigo", GetType(Integer))

        ' Only the codigo of each loaded active store is sent, so the change is requested for
        ' every store returned at load.
        For i = 0 To tbloja.Rows.Count - 1
            tblojas.Rows.Add()
            tblojas.Rows(i).Item("codigo") = tbloja.Rows(i).Item("codigo")
        Next

        tblojas.AcceptChanges()


        Dim tbPrecoNovo As New DataTable("produtos")

        tbPrecoNovo.Columns.Add("codigo", GetType(Integer))
        tbPrecoNovo.Columns.Add("precovenda", GetType(Single))
        tbPrecoNovo.Columns.Add("precocusto", GetType(Single))

        tbPrecoNovo.Columns.Add("cod_usuario", GetType(Integer))

        ' The load filter is applied again because the user may have edited prices in the grid.
        ' Rows set to zero or back to the current price are dropped.
        For i = 0 To tbAltera.Rows.Count - 1

            With tbAltera.Rows(i)

                If Not IsDBNull(.Item("unb_novoprecovenda")) Then

                    If .Item("unb_novoprecovenda") <> 0 Then

                        If .Item("unb_novoprecovenda") <> .Item("precovenda") Then

                            tbPrecoNovo.Rows.Add()
                            tbPrecoNovo.Rows(tbPrecoNovo.Rows.Count - 1).Item("codigo") = .Item("codigo_modelocor")
                            tbPrecoNovo.Rows(tbPrecoNovo.Rows.Count - 1).Item("precovenda") = .Item("unb_novoprecovenda")
                            tbPrecoNovo.Rows(tbPrecoNovo.Rows.Count - 1).Item("precocusto") = .Item("precocusto")
                            ' Each sent row is stamped with the logged-in user's code.
                            tbPrecoNovo.Rows(tbPrecoNovo.Rows.Count - 1).Item("cod_usuario") = stUsuario.codigo

                        End If

                    End If

                End If

            End With

        Next

        tbPrecoNovo.AcceptChanges()

        ' If editing removed every change, nothing is sent to the server.
        If tbPrecoNovo.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem preços a serem alterados.")
            Exit Sub
        End If

        Dim wlaltera_auto As Boolean = False
        ' Automatic alteration is requested only when the product has open orders and the first
        ' parameter row's alteraprecoauto is "S". The non-short-circuit And evaluates both sides.
        If (tbPedidoAbertoProduto.Rows.Count <> 0 And tbParametros.Rows(0).Item("alteraprecoauto") = "S") Then
            wlaltera_auto = True
        End If

        ' Confirmation comes after the whole payload is built and before any server call.
        If Not confirma("Salvar", "Confirma alterações de preço ?") Then Exit Sub

        Dim lgOK As Boolean = True

        Dim tbProduto As New DataTable()

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                tbProduto = WebServiceLocal.frmAlteracaoPrecoMassivo(wn_wregcliente, tbPrecoNovo, tblojas, wlaltera_auto)

            Catch ex As Exception
                ' The exception is not rethrown; only the flag is cleared, and the connection
                ' message is shown after the wait dialog closes.
                lgOK = False
            Finally
                fechar_aguardando()
            End Try

        Else
            Try
                exibir_aguardando()

                Dim APIWeb As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient : APIWeb = criar_obj_web(0)
                tbProduto = APIWeb.frmAlteracaoPrecoMassivo(wn_wregcliente, tbPrecoNovo, tblojas, wlaltera_auto)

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

        ' The first result row carries the outcome. When vf is False, its mensagem is shown and
        ' the form stays open with the edits intact.
        If tbProduto.Rows(0).Item("vf") = False Then
            erro_comum(tbProduto.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        Try

            exibir_aguardando()

            Select Case wc_nomeform

                Case "frmCR_Estoque"

                    ' Each sent code updates the first caller row with the same codigo_modelocor.
                    ' For example, code 501 sent at 12.0 sets that row's precovenda to 12 and its
                    ' pending price to 0, so reopening the form will not pick it up again.
                    For i = 0 To tbPrecoNovo.Rows.Count - 1

                        For x As Integer = 0 To frmCR_Estoque.tbestoque_por_marca.Rows.Count - 1

                            With frmCR_Estoque.tbestoque_por_marca.Rows(x)

                                If tbPrecoNovo.Rows(i).Item("codigo") = .Item("codigo_modelocor") Then
                                    .Item("precovenda") = tbPrecoNovo.Rows(i).Item("precovenda")
                                    .Item("unb_novoprecovenda") = 0
                                    Exit For
                                End If

                            End With

                        Next

                    Next

                    ' Marks the caller's updated rows as unchanged after the server accepted them.
                    frmCR_Estoque.tbestoque_por_marca.AcceptChanges()

            End Select

            fechar_aguardando()

            ' The form closes only after the server accepted the changes and the caller's table
            ' was updated.
            Me.Dispose()

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try

    End Sub

    Private Sub cmdImprimir_LinkClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdImprimirLista.ItemClick
        ' Prints the grid's current rows under the title "Alterações de Preço".
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Alterações de Preço", True)
    End Sub

    Private Sub cmdSalvarLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvarLayout2.ItemClick
        ' Saves the grid layout under this form's name.
        salvar_layout_grid(GridView1, Name, True)
    End Sub

    Private Sub cmdExcluirLayout2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdExcluirLayout2.ItemClick
        ' Removes the layout saved under this form's name.
        excluir_layout_grid(Name, True)
    End Sub

    Private Sub cmdSair2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair2.ItemClick
        ' Closes without sending anything; pending prices in the caller's table stay as they were.
        Me.Dispose()
    End Sub
End Class
