''' <summary>
''' Inventories one model's products for one store: it loads the model's products and the store's
''' stock for that model, copies each stock quantity into the product rows, and lets the user edit
''' the new quantity in a grid. On load, carrega_dataset builds two query specifications and fetches
''' both tables, either by a direct call or through the SOAP client, depending on wc_tipoacesso. The
''' two form-level tables are shared by the load, merge and save steps. Saving compares qtde_atual
''' with qtde_nova, sends only the changed rows plus the model code to the server routine, and on
''' success sets stInventario.confirma and closes the form.
''' </summary>
Public Class frmInventarioUmModelo

    ''' <summary>
    ''' Product rows of the model; qtde_atual and qtde_nova come from the query as 0 and are filled
    ''' from stock on load, and the grid edits qtde_nova.
    ''' </summary>
    Dim tbinventario_um_modelo As New DataTable
    ''' <summary>
    ''' Stock rows for the current store and model, matched to products by cod_produto against
    ''' codigo.
    ''' </summary>
    Dim tbEstoque As New DataTable

    Private Sub frmInventarioUmModelo_Load(sender As Object, e As EventArgs) Handles Me.Load
        '
        If carrega_dataset() = False Then
            ' On a failed load the form disposes itself, and Exit Sub keeps the merge below from
            ' running.
            Me.Dispose()
            Exit Sub
        End If
        '
        '
        Dim i As Integer
        Dim k As Integer
        '
        For i = 0 To tbEstoque.Rows.Count - 1
            ' A nested linear search: each stock row updates the first product with the same code,
            ' and products with no stock row keep 0 and 0. Example: stock cod_produto 15 with qtde
            ' 4 sets product 15 to qtde_atual 4 and qtde_nova 4.
            With tbEstoque.Rows(i)
                For k = 0 To tbinventario_um_modelo.Rows.Count - 1
                    If .Item("cod_produto") = tbinventario_um_modelo.Rows(k).Item("codigo") Then
                        tbinventario_um_modelo.Rows(k).Item("qtde_atual") = .Item("qtde")
                        tbinventario_um_modelo.Rows(k).Item("qtde_nova") = .Item("qtde")
                        Exit For
                    End If
                Next k
            End With
        Next i
        '
        tbinventario_um_modelo.AcceptChanges()
        '
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl3.Text = stModelo.descr_marca
        LabelControl2.Text = stLoja.fantasia
        '
        GridView1.CollapseAllGroups()

    End Sub


    Function carrega_dataset() As Boolean

        'View do inventario_um_modelo
        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        ' Prepares the six specification tables, and the insert calls below add entries to them.
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)
        '
        tabelas_SELECT_inserirtabela(tabelas, "produto", "produto", 0)
        tabelas_SELECT_inserircampos(campos, "produto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "produto", "tamanho.descricao")
        tabelas_SELECT_inserircampos(campos, "produto", "produto.codigo")
        tabelas_SELECT_inserircampos(campos, "produto", "produto.codbarras")
        tabelas_SELECT_inserircampos(campos, "produto", "produto.codproprio")
        ' These two constant columns give the grid integer quantity columns that the merge fills
        ' and the user edits.
        tabelas_SELECT_inserircampos(campos, "produto", "CAST(0 AS int) AS qtde_atual")
        tabelas_SELECT_inserircampos(campos, "produto", "CAST(0 AS int) AS qtde_nova")
        '
        tabelas_SELECT_inserirjoin(join, "produto", "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "produto", "inner join modelo on modelo_cor.cod_modelo=modelo.codigo")
        tabelas_SELECT_inserirjoin(join, "produto", "inner join tamanho on produto.cod_tamanho=tamanho.codigo")
        '
        tabelas_SELECT_inserirwhere(where, "produto", "modelo.codigo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        '
        tabelas_SELECT_inserirorder(order, "produto", "modelo_cor.cor_aux")
        tabelas_SELECT_inserirorder(order, "produto", "tamanho.ordem")

        '
        'View do Estoque
        Dim tabelas2 As New DataTable("tabelas")
        Dim campos2 As New DataTable("campos")
        Dim join2 As New DataTable("join")
        Dim where2 As New DataTable("where")
        Dim order2 As New DataTable("order")
        Dim group2 As New DataTable("group")
        tabelas_SELECT_criar(tabelas2, campos2, join2, where2, order2, group2)
        '
        tabelas_SELECT_inserirtabela(tabelas2, "estoque", "estoque", 0)
        ' Takes every stock column; the merge reads cod_produto and qtde.
        tabelas_SELECT_inserircampos(campos2, "estoque", "*")
        '
        tabelas_SELECT_inserirwhere(where2, "estoque", "cod_loja", "Int", stLoja.codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirwhere(where2, "estoque", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        '
        '
        'Carrega o Dataset
        '
        tbinventario_um_modelo.Rows.Clear()
        tbEstoque.Rows.Clear()
        '
        Try
            exibir_aguardando()
            ' "D" calls the routine directly, and any other value goes through the web service
            ' client from criar_obj_web(0) with the same arguments.
            If wc_tipoacesso = "D" Then
                tbinventario_um_modelo = select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbEstoque = select_tabelas_padrao_unica(wn_wregcliente, tabelas2, campos2, where2, join2, order2, group2)
            Else
                Dim wsv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsv = criar_obj_web(0)
                tbinventario_um_modelo = wsv.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, group)
                tbEstoque = wsv.select_tabelas_padrao_unica(wn_wregcliente, tabelas2, campos2, where2, join2, order2, group2)
            End If
            fechar_aguardando()
            '
            If tb_Vazia(tbinventario_um_modelo) Or tb_Vazia(tbEstoque) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            '
            InventarioummodeloBindingSource.DataSource = tbinventario_um_modelo
            estoqueBindingSource.DataSource = tbEstoque
            '
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Nothing has been sent yet, so leaving discards all edited quantities.
        If confirma("Sair", "Pode sair sem salvar ?") Then Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim i As Integer
        Dim faz_alteracao As Boolean = False
        '
        For i = 0 To tbinventario_um_modelo.Rows.Count - 1
            With tbinventario_um_modelo.Rows(i)
                If .Item("qtde_atual") <> .Item("qtde_nova") Then
                    faz_alteracao = True
                    Exit For
                End If
            End With
        Next i
        '
        If faz_alteracao = False Then
            mensagem("Atenção!", "Não foi feita nenhuma alteração de quantidades de estoque. Inventário não pode ser realizado.")
            Exit Sub
        End If
        '
        If confirma("Efetivar", "Pode efetivar o inventário ?") = False Then Exit Sub
        '
        Dim ok As Boolean = False
        '
        exibir_aguardando()

        Dim tbDiferenca As New DataTable("diferencas")
        tbDiferenca.Columns.Add("cod_produto", GetType(Integer))
        tbDiferenca.Columns.Add("qtde_diferenca", GetType(Integer))
        tbDiferenca.Columns.Add("cod_modelo", GetType(Integer))
        tbDiferenca.Columns.Add("qtde", GetType(Integer))
        '
        For i = 0 To tbinventario_um_modelo.Rows.Count - 1
            With tbinventario_um_modelo.Rows(i)
                If .Item("qtde_atual") <> .Item("qtde_nova") Then
                    tbDiferenca.Rows.Add()
                    tbDiferenca.Rows(tbDiferenca.Rows.Count - 1)("cod_produto") = .Item("codigo")
                    ' Example: qtde_atual 4 and qtde_nova 6 give qtde_diferenca -2 and qtde 6.
                    tbDiferenca.Rows(tbDiferenca.Rows.Count - 1)("qtde_diferenca") = .Item("qtde_atual") - .Item("qtde_nova")
                    tbDiferenca.Rows(tbDiferenca.Rows.Count - 1)("cod_modelo") = stModelo.cod_modelo
                    tbDiferenca.Rows(tbDiferenca.Rows.Count - 1)("qtde") = .Item("qtde_nova")
                End If
            End With
        Next i
        '
        tbDiferenca.AcceptChanges()
        '
        Dim tbmodelo As New DataTable("modelos")
        tbmodelo.Columns.Add("codigo", GetType(Integer))
        tbmodelo.Rows.Add()
        tbmodelo.Rows(0)("codigo") = stModelo.cod_modelo
        tbmodelo.AcceptChanges()
        '
        Dim v_vf As Boolean = True
        Dim tbResultado As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                tbResultado = frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, tbDiferenca, tbmodelo)
            Catch ex As Exception
                v_vf = False
            End Try
        Else
            Try
                exibir_aguardando()
                Dim wsv As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                wsv = criar_obj_web(0)
                tbResultado = wsv.frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, tbDiferenca, tbmodelo)
            Catch ex As Exception
                v_vf = False
            End Try
        End If
        fechar_aguardando()
        '
        If v_vf = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If
        '
        If tbResultado.Rows(0).Item("vf") = False Then
            erro_comum(tbResultado.Rows(0).Item("mensagem"))
            Exit Sub
        End If
        '
        stInventario.confirma = True
        '
        Me.Dispose()
        '
    End Sub

End Class
