''' <summary>
''' A form for finding product models by part of their description or by brand, and for picking one
''' of them. On load it fetches the lookup tables (brand, category, genre, color, supplier and
''' others) into dsTabelas, binds them to their binding sources, and starts with an empty model
''' list. Each filter replaces tbmodelo with a table fetched from WebServiceLocal or from a SOAP
''' client, depending on wc_tipoacesso, and then rebinds the grid. Picking a row copies its fields
''' into the shared stModelo and stPedido structures and closes the form. The brand, genre and
''' category descriptions are resolved from dsTabelas, so the load must succeed before any
''' selection.
''' </summary>
Public Class frmPR_Modelos
    Dim dsTabelas As DataSet = New DataSet
    Dim tbmodelo As DataTable = New DataTable
    Dim tbproduto_modelo As DataTable = New DataTable

    Private Sub frmPR_Modelos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        carregar_layout_grid(GridView1, Me.Name)
        ' If either loading step fails, the form disposes itself and the rest of the load is
        ' skipped.
        If Not carregar_basicos() Then Me.Dispose() : Return
        If Not carregar_filtro_inicial() Then Me.Dispose() : Return
    End Sub

    Public Function carregar_basicos() As Boolean
        Try
            exibir_aguardando()
            ' Access type "D" calls WebServiceLocal directly. Any other value goes through the
            ' SOAP client returned by criar_obj_web(0), and both filters use the same branch.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmModelos_CarregaBasico(wn_wregcliente, 1)
            Else : Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                ' The instance created by New on the line above is replaced by the one
                ' criar_obj_web(0) returns.
                x = criar_obj_web(0)
                dsTabelas = x.frmModelos_CarregaBasico(wn_wregcliente, 1)
            End If

            fechar_aguardando()
            ' Only an empty DataSet counts as a failure here. A single named table that is absent
            ' just binds Nothing to its source.
            If dsTabelas.Tables.Count = 0 Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            MarcaBindingSource.DataSource = dsTabelas.Tables("marca")
            CategoriaBindingSource.DataSource = dsTabelas.Tables("categoria")
            SubcategoriaBindingSource.DataSource = dsTabelas.Tables("subcategoria")
            GeneroBindingSource.DataSource = dsTabelas.Tables("genero")
            ColecaoBindingSource.DataSource = dsTabelas.Tables("colecao")
            GrupoBindingSource.DataSource = dsTabelas.Tables("grupo")
            CorBindingSource.DataSource = dsTabelas.Tables("cor")
            FornecedorBindingSource.DataSource = dsTabelas.Tables("fornecedor")
            lojaBindingSource.DataSource = dsTabelas.Tables("lojas")

            Return True
        Catch ex As Exception
            ' The wait indicator is closed on the error path too, so it does not stay open after
            ' an exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function carregar_filtro_inicial() As Boolean
        ' Only the rows are cleared, so the grid opens empty and stays bound to the same table
        ' object.
        tbmodelo.Rows.Clear()
        ModeloBindingSource.DataSource = tbmodelo
        Return True
    End Function

    Public Function filtrar_descricao() As Boolean
        Dim str As String = Trim(TextEdit1.Text)
        ' Blank or whitespace-only text returns at once, with no message and no server call.
        If str = "" Then Return False

        ' The old rows are cleared before the request, so if the call throws, the grid is left
        ' showing an empty list.
        If tbmodelo IsNot Nothing Then tbmodelo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_partedescricao(wn_wregcliente, str, True, True)
            Else : Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tbmodelo = x.dsProduto_modelo_partedescricao(wn_wregcliente, str, True, True)
            End If

            fechar_aguardando()
            ' A table that tb_Vazia rejects is reported as a server failure. A valid table with
            ' zero rows gets the not-found notice on the next line instead.
            If tb_Vazia(tbmodelo) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            If tbmodelo.Rows.Count = 0 Then mensagem("Atenção!", "Referência/Modelo não encontrado.") : Return False

            ' Rebinding is needed because tbmodelo now refers to the newly returned table, while
            ' the binding source still holds the old, cleared one.
            ModeloBindingSource.DataSource = tbmodelo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Public Function filtrar_marca() As Boolean
        If tbmodelo IsNot Nothing Then tbmodelo.Rows.Clear()
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbmodelo = WebServiceLocal.dsProduto_modelo_codmarca(wn_wregcliente, CInt(LookUpEdit1.EditValue), True, True)
            Else : Dim x As New webLordaNorRetaguarda.ServiceNVRetaguardaSoapClient
                x = criar_obj_web(0)
                tbmodelo = x.dsProduto_modelo_codmarca(wn_wregcliente, CInt(LookUpEdit1.EditValue), True, True)
            End If

            fechar_aguardando()
            ' Unlike the description filter, an empty result for the chosen brand is bound without
            ' a not-found message.
            If tb_Vazia(tbmodelo) Then erro_comum("Não foi possível carregar tabelas do Servidor.") : Return False
            ModeloBindingSource.DataSource = tbmodelo

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        filtrar_marca()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        filtrar_descricao()
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Character 13 is Enter, so pressing it in the text box runs the same search as the
        ' button.
        If e.KeyChar = Convert.ToChar(13) Then
            filtrar_descricao()
        End If
    End Sub

    Private Sub navSelecionarProduto_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionarProduto.LinkClicked
        If selecionar_modelo() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub navEstoque_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked
        If Not linha_valida(GridView1) Then Return
        ' Only the four stModelo fields below are set here; confirma and stPedido are left
        ' unchanged, unlike in selecionar_modelo.
        With tbmodelo.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
        End With
        ' The default instance is disposed first, so ShowDialog opens a fresh frmEstoque that
        ' reads the stModelo values just set.
        My.Forms.frmEstoque.Dispose()
        My.Forms.frmEstoque.ShowDialog()
    End Sub

    Private Sub navSair_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridView1.DoubleClick
        If selecionar_modelo() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns False with no changes when GridView1 has no valid row. On True the callers close the
    ''' form, and confirma tells the caller that a model was chosen.
    ''' </summary>
    Public Function selecionar_modelo() As Boolean
        If Not linha_valida(GridView1) Then Return False
        With tbmodelo.Rows(wn_linhadev(GridView1))
            stModelo.cod_modelo = .Item("codigo")
            stModelo.descr_modelo = .Item("descricao")
            ' find_dataset returns the descricao of the marca row whose codigo equals the row's
            ' cod_marca. For example, cod_marca 5 gives the description of brand code 5.
            stModelo.descr_marca = find_dataset(dsTabelas.Tables("marca"), "codigo", "descricao", .Item("cod_marca"))
            stModelo.descr_genero = find_dataset(dsTabelas.Tables("genero"), "codigo", "descricao", .Item("cod_genero"))
            stModelo.descr_categoria = find_dataset(dsTabelas.Tables("categoria"), "codigo", "descricao", .Item("cod_categoria"))
            stModelo.cod_marca = .Item("cod_marca")
            stModelo.confirma = True
            ' The choice is also recorded in stPedido as the last model, brand and descriptions
            ' used.
            stPedido.ultimomodelousado = stModelo.cod_modelo
            stPedido.ultimomarcausado = stModelo.cod_marca
            stPedido.ultimodescrmodelousado = stModelo.descr_modelo
            stPedido.ultimodescrgenerousado = stModelo.descr_genero
        End With
        Return True
    End Function

    Private Sub cmdSalvarLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is saved under the form's name, which is the key carregar_layout_grid uses at
        ' load.
        salvar_layout_grid(GridView1, Me.Name, True)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLayout.Click
        excluir_layout_grid(Me.Name, True)
    End Sub
End Class
