''' <summary>
''' Lists the products of the model held in stModelo so the user can tick some and copy them as
''' items into the nfe_itens table of frmNFE_Nota. On load, carregar_dataset fills the descriptor
''' tables for a SELECT, runs the query, keeps the result in tbProdutos and binds it to the grid.
''' The user ticks rows in the marcar column and picks cost or sale price with optPreco. cmdConfirma
''' then appends one item for each ticked row and closes the form.
''' </summary>
Public Class frmNFE_BuscarProduto
    Private tbProdutos As New DataTable


    Private Sub frmNFE_BuscarProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stModelo.descr_modelo
        ' A value of 1 makes cmdConfirma take precocusto as the item price; any other value takes
        ' precovenda.
        optPreco.EditValue = 1
        If carregar_dataset() = False Then
            ' If loading fails, the form is closed before the user sees an empty grid.
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the query returned rows and they were bound to the grid. It returns
    ''' False when the result is empty or an exception is raised, and in both cases the error has
    ''' already been shown.
    ''' </summary>
    Function carregar_dataset() As Boolean
        Dim tbTabelas As New DataTable("tabelas")
        Dim tbCampos As New DataTable("campos")
        Dim tbjoin As New DataTable("join")
        Dim tbwhere As New DataTable("where")
        Dim tborder As New DataTable("order")
        Dim tbgroup As New DataTable("group")

        tabelas_SELECT_criar(tbTabelas, tbCampos, tbjoin, tbwhere, tborder, tbgroup)
        tabelas_SELECT_inserirtabela(tbTabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.codbarras")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.codEAN")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo.descricao as modelo_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "categoria.descricao as descricao_categoria")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo.ncm")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo_cor.precocusto")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "modelo_cor.precovenda")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "tamanho.descricao as tamanho_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "unidade.descricao as unidade_descricao")
        tabelas_SELECT_inserircampos(tbCampos, "produto", "produto.codigo")
        ' Adds a bit column that starts as 0 for every row. The grid lets the user tick it, and
        ' cmdConfirma reads it to pick the rows to copy.
        tabelas_SELECT_inserircampos(tbCampos, "produto", "CAST(0 AS bit) AS marcar")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join unidade on modelo.cod_unidade=unidade.codigo")
        tabelas_SELECT_inserirjoin(tbjoin, "produto", "inner join categoria on modelo.cod_categoria=categoria.codigo")
        ' Limits the rows to the products whose modelo_cor belongs to stModelo.cod_modelo, the
        ' model named in the form's label.
        tabelas_SELECT_inserirwhere(tbwhere, "produto", "modelo_cor.cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0F, False, "=")

        tbProdutos.Rows.Clear()
        Try
            exibir_aguardando()
            ' When wc_tipoacesso is "D", the query runs through the local
            ' select_tabelas_padrao_unica. Otherwise it runs through the web service client
            ' returned by criar_obj_web(0), with the same arguments.
            If wc_tipoacesso = "D" Then
                tbProdutos = select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbwhere, tbjoin, tborder, tbgroup)
            Else
                Dim wsSelect As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsSelect = criar_obj_web(0)
                tbProdutos = wsSelect.select_tabelas_padrao_unica(wn_wregcliente, tbTabelas, tbCampos, tbwhere, tbjoin, tborder, tbgroup)
            End If
            fechar_aguardando()
            ' An empty result is treated as a load failure, so the form never opens with nothing
            ' to pick.
            If tb_Vazia(tbProdutos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            produtos_sortidoBindingSource1.DataSource = tbProdutos

            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception does not leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If linha_valida(GridView1) = False Then Exit Sub
        Dim linhaAtual As Integer
        Dim wb_marcado As Boolean = False

        ' The first pass only checks that at least one row is ticked, so nothing is added to the
        ' note when none is.
        For linhaAtual = 0 To tbProdutos.Rows.Count - 1
            If tbProdutos.Rows(linhaAtual).Item("marcar") = True Then
                wb_marcado = True
                Exit For
            End If
        Next

        If wb_marcado = False Then
            mensagem("Atenção!", "Você deve marcar pelo menos 1 produto para inclusão.")
            Exit Sub
        End If

        For linhaAtual = 0 To tbProdutos.Rows.Count - 1
            With tbProdutos.Rows(linhaAtual)
                If tbProdutos.Rows(linhaAtual).Item("marcar") = True Then
                    ' The item text combines the note's wn_DescricaoItemNFE setting with the row's
                    ' category, model, colour and size.
                    Dim ws_descr_item As String = montar_descricao_item_nfe(frmNFE_Nota.wn_DescricaoItemNFE, .Item("descricao_categoria"), .Item("modelo_descricao"), .Item("cor_aux"), .Item("tamanho_descricao"))

                    frmNFE_Nota.DsNFE.nfe_itens.Rows.Add()

                    ' Rows.Add() above appended an empty row, so the last index (Count - 1) is
                    ' that new row, and it is the one filled here.
                    With frmNFE_Nota.DsNFE.nfe_itens(frmNFE_Nota.DsNFE.nfe_itens.Rows.Count - 1)

                        .Item("codigoproduto") = tbProdutos.Rows(linhaAtual).Item("codbarras")
                        .Item("descricaoproduto") = ws_descr_item
                        .Item("ncm") = tbProdutos.Rows(linhaAtual).Item("ncm")
                        .Item("unidadeproduto") = tbProdutos.Rows(linhaAtual).Item("unidade_descricao")
                        ' Each ticked product enters the note with a quantity of 1.
                        .Item("qtd") = 1
                        If optPreco.EditValue = 1 Then
                            .Item("precobruto") = tbProdutos.Rows(linhaAtual).Item("precocusto")
                        Else
                            .Item("precobruto") = tbProdutos.Rows(linhaAtual).Item("precovenda")
                        End If
                        .Item("codEANnota") = tbProdutos.Rows(linhaAtual).Item("codEAN")

                    End With




                End If
            End With
        Next

        ' Marks the added item rows as unchanged, so they no longer report a RowState of Added.
        frmNFE_Nota.DsNFE.nfe_itens.AcceptChanges()
        Me.Dispose()
    End Sub
End Class
